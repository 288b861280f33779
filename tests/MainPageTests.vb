Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainPageTests

    <Fact>
    Public Sub GoOpensTheChosenCalculatorAsADialogWhileTheMainPageIsHidden()
        Dim main As New frmMain()
        ' Showing the main page makes it visible, so the Shown handler can see it hidden and the
        ' end of each pass can see it restored.
        main.Show()
        Assert.True(main.optBin.Checked)

        Dim calculators As Form() = {main.frmBin, main.frmTwoBin, main.frmPoisson, main.frmNorm, main.frmTwoNorm}
        Dim options = {main.optBin, main.optTwoBin, main.optPoisson, main.optNorm, main.optTwoNorm}
        Dim opened As Form = Nothing, modal = False, mainHidden = False
        For Each calculator In calculators
            ' Whichever calculator opens goes back through its own Back button, so a wrong one cannot hang the test.
            AddHandler calculator.Shown,
                Sub(sender, e)
                    ' This runs while ShowDialog is still blocking inside cmdGo's click, so Modal
                    ' and the main page's visibility are read while the calculator is open.
                    opened = sender
                    modal = opened.Modal
                    mainHidden = Not main.Visible
                    DirectCast(opened.Controls("cmdBack"), Button).PerformClick()
                End Sub
        Next
        For i = 0 To calculators.Length - 1
            ' Cleared first, so a choice that opens nothing fails Assert.Same instead of passing
            ' on the previous calculator.
            opened = Nothing
            options(i).Checked = True
            main.cmdGo.PerformClick()

            Assert.Same(calculators(i), opened)
            Assert.True(modal, opened.Name)
            Assert.True(mainHidden, opened.Name)
            Assert.False(opened.Visible, opened.Name)
            Assert.True(main.Visible, opened.Name)
        Next
        main.Close()
    End Sub
End Class
