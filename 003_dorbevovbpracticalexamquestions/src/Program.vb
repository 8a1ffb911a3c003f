''' <summary>
''' Main prints two patterns of "@" to the console: a full 6-by-6 square, then a left-aligned
''' triangle that gains one character per row, each row ended by a line break.
''' </summary>
Module Program
    Public Sub rectanglePattern()
        For i As Integer = 1 To 6
            For j As Integer = 1 To 6
                Console.Write("@")
            Next

            Console.WriteLine()
        Next
    End Sub
    Public Sub trianglePattern()
        For i As Integer = 1 To 6
            For j As Integer = 1 To 6
                ' Row i prints i characters: one in row 1, six in row 6.
                If i >= j Then
                    Console.Write("@")
                Else
                    ' An empty string writes nothing, so the triangle's rows get no padding.
                    Console.Write("")
                End If

            Next

            Console.WriteLine()
        Next
    End Sub
    Sub Main()
        Call rectanglePattern()
        Call trianglePattern()
    End Sub
End Module
