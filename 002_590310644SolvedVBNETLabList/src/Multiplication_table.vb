''' <summary>
''' Not the main form, so closing it does not end the application.
''' </summary>
Public Class Multiplication_table

End Class
