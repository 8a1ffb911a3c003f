''' <summary>
''' Reads sizes and a symbol from the console, then prints a filled rectangle followed by a right
''' triangle, each built row by row with nested loops.
''' </summary>
Module Program
    Public Sub rectanglePattern()
        Console.Write("Enter the Height: ")
        ' The input line is converted to Integer implicitly, so non-numeric input throws, and a
        ' zero or negative size prints nothing.
        Dim height As Integer = Console.ReadLine
        Console.Write("Enter the Length: ")
        Dim length As Integer = Console.ReadLine()
        Console.Write("Enter the Pattern Symbol: ")
        Dim symbol As String = Console.ReadLine()

        For x As Integer = 1 To height
            For y As Integer = 1 To length
                Console.Write(symbol)
            Next
            Console.Write(vbNewLine)
        Next
    End Sub

    Public Sub trianglePattern()
        Console.Write("Enter the Height: ")
        Dim height As Integer = Console.ReadLine
        Console.Write("Enter the Pattern Symbol: ")
        Dim symbol As String = Console.ReadLine()

        For x As Integer = 1 To height
            ' Row x prints x symbols, so a height of 3 gives rows of 1, 2 and 3.
            For y As Integer = 1 To x
                Console.Write(symbol)
            Next
            Console.Write(vbNewLine)
        Next
    End Sub

    <STAThread>
    Public Sub Main()
        rectanglePattern()
        trianglePattern()
    End Sub
End Module
