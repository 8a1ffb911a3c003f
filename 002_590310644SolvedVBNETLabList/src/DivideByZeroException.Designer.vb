<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DivideByZeroException
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnDivide As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtNum1 As TextBox
    Friend WithEvents txtNum2 As TextBox
End Class
