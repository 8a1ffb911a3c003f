''' <summary>
''' Each click clears the list, then refills it with the 1-to-10 multiplication table.
''' </summary>
Public Class Multiplication_table
    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click
        lstbxTable.Items.Clear()
        For i As Integer = 1 To 10
            For j As Integer = 1 To 10
                ' For example, i = 3 and j = 4 adds "3 x 4 = 12".
                lstbxTable.Items.Add(i & " x " & j & " = " & i * j)
            Next
        Next
    End Sub
End Class
