Imports System.IO
Imports Xunit

Public Class ProgramTests
    Private Function Run(pattern As Action, input As String) As String
        Dim output As New StringWriter()
        Console.SetIn(New StringReader(input))
        Console.SetOut(output)
        pattern()
        Return output.ToString()
    End Function

    <Fact>
    Sub RectanglePrintsHeightRowsOfLengthSymbols()
        ' Input lines give height 2, length 3 and symbol "*". EndsWith skips the prompts, whose
        ' text must end in ": " just before the first row.
        Assert.EndsWith(": ***" & vbCrLf & "***" & vbCrLf, Run(AddressOf Program.rectanglePattern, "2" & vbLf & "3" & vbLf & "*"))
    End Sub

    <Fact>
    Sub ZeroHeightPrintsNoRows()
        ' With height zero, no CRLF may appear anywhere, so neither the prompts nor any row may
        ' end a line.
        Assert.DoesNotContain(vbCrLf, Run(AddressOf Program.rectanglePattern, "0" & vbLf & "3" & vbLf & "*"))
    End Sub

    <Fact>
    Sub TriangleRowXHoldsXSymbols()
        ' Height 3 with "#" must print rows of 1, 2 and 3 symbols.
        Assert.EndsWith(": #" & vbCrLf & "##" & vbCrLf & "###" & vbCrLf, Run(AddressOf Program.trianglePattern, "3" & vbLf & "#"))
    End Sub
End Class
