Imports System.Reflection
Imports Xunit

Public Class FormTests
    ''' <summary>
    ''' The timer is started before the click, so if the click opens a blocking dialog, Tick runs
    ''' inside that dialog's message loop. It reads the private msgbox_text field from the last open
    ''' form and closes it so PerformClick can return.
    ''' </summary>
    Private Function ClickAndReadMessage(button As Button) As String
        Dim text As String = Nothing
        Dim timer As New Timer()
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                Dim box = Application.OpenForms(Application.OpenForms.Count - 1)
                text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                box.Close()
            End Sub
        timer.Start()
        button.PerformClick()
        Return text
    End Function

    <Fact>
    Sub DivideShowsQuotientAndCatchesZeroDivisor()
        ' This form class is distinct from System.DivideByZeroException, which is fully qualified
        ' below to get the framework's default message.
        Dim form As New DivideByZeroException()
        form.Show()
        form.txtNum1.Text = "7"
        form.txtNum2.Text = "2"
        ' 7 divided by 2 must show "3", a whole-number result.
        Assert.Equal("3", ClickAndReadMessage(form.btnDivide))
        form.txtNum2.Text = "0"
        Assert.Equal(New System.DivideByZeroException().Message, ClickAndReadMessage(form.btnDivide))
    End Sub

    <Fact>
    Sub MainFormOpensTableWhoseCalculateListsItOnce()
        Dim main As New DivideByZeroException()
        main.Show()
        ' Single throws unless showing the main form opened exactly one table form.
        Dim table = Application.OpenForms.OfType(Of Multiplication_table)().Single()
        table.btnCalculate.PerformClick()
        table.btnCalculate.PerformClick()
        ' The second click must not add rows, so Calculate replaces the list. Row a, column b sits
        ' at index (a-1)*10+(b-1); 7 x 8 gives 60+7=67.
        Assert.Equal(100, table.lstbxTable.Items.Count)
        Assert.Equal("7 x 8 = 56", table.lstbxTable.Items(67))
        Assert.Equal("10 x 10 = 100", table.lstbxTable.Items(99))
    End Sub
End Class
