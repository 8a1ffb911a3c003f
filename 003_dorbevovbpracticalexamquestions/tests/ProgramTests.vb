Imports System.IO
Imports Xunit

Public Class ProgramTests
    ''' <summary>
    ''' Only output is redirected, since these patterns take no input.
    ''' </summary>
    Private Function Run(pattern As Action) As String
        Dim output As New StringWriter()
        Console.SetOut(output)
        pattern()
        Return output.ToString()
    End Function

    <Fact>
    Sub RectangleIsSixRowsOfSix()
        ' Each of the six rows of six "@" ends with the platform newline.
        Assert.Equal(String.Concat(Enumerable.Repeat("@@@@@@" & Environment.NewLine, 6)), Run(AddressOf Program.rectanglePattern))
    End Sub

    <Fact>
    Sub TriangleRowIHoldsISymbols()
        ' The trailing empty string makes Join add a newline after the sixth row.
        Assert.Equal(String.Join(Environment.NewLine, "@", "@@", "@@@", "@@@@", "@@@@@", "@@@@@@", ""), Run(AddressOf Program.trianglePattern))
    End Sub
End Class
