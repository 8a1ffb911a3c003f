<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DivideByZeroException
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnDivide As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtNum1 As TextBox
    Friend WithEvents txtNum2 As TextBox

    Private Sub InitializeComponent()
        Me.Label1 = New Label With {.Text = "Number 1", .Location = New Point(12, 15)}
        Me.Label2 = New Label With {.Text = "Number 2", .Location = New Point(12, 45)}
        Me.txtNum1 = New TextBox With {.Location = New Point(120, 12)}
        Me.txtNum2 = New TextBox With {.Location = New Point(120, 42)}
        Me.btnDivide = New Button With {.Text = "Divide", .Location = New Point(120, 72)}
        Me.Controls.AddRange({Me.Label1, Me.Label2, Me.txtNum1, Me.txtNum2, Me.btnDivide})
        Me.Text = "Divide"
    End Sub
End Class
