<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Multiplication_table
    Inherits System.Windows.Forms.Form

    Friend WithEvents lstbxTable As ListBox
    Friend WithEvents btnCalculate As Button
End Class
