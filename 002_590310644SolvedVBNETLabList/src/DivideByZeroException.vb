''' <summary>
''' When loaded, opens the multiplication table form; its button shows the whole-number quotient of
''' the two entered numbers.
''' </summary>
Public Class DivideByZeroException
    Private Sub DivideByZeroException_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Multiplication_table.Show()
    End Sub

    Private Sub btnDivide_Click(sender As Object, e As EventArgs) Handles btnDivide.Click
        Try
            ' Backslash truncates, so 7 and 2 show 3; a zero divisor throws the exception caught
            ' below.
            MessageBox.Show(txtNum1.Text \ txtNum2.Text)
        Catch ex As System.DivideByZeroException
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
