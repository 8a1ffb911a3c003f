<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Multiplication_table
    Inherits System.Windows.Forms.Form

    Friend WithEvents lstbxTable As ListBox
    Friend WithEvents btnCalculate As Button

    Private Sub InitializeComponent()
        Me.lstbxTable = New ListBox With {.Location = New Point(12, 12), .Size = New Size(150, 240)}
        Me.btnCalculate = New Button With {.Text = "Calculate", .Location = New Point(180, 12)}
        Me.Controls.AddRange({Me.lstbxTable, Me.btnCalculate})
        Me.Text = "Multiplication table"
    End Sub
End Class
