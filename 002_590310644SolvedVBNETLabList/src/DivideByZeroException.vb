''' <summary>
''' Startup form; in this namespace its name hides System.DivideByZeroException.
''' </summary>
Public Class DivideByZeroException

End Class
