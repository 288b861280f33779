Imports Xunit

' Expected sizes are worked out from the formulas in the forms' comments, with the
' two-sided normal quantiles 1.959964 (95%), 2.575829 (99%), 1.644854 (90%) and 1.281552 (80%).
Public Class SingleBinomialTests

    <Fact>
    Public Sub SizeIsRoundedUp()
        ' The label is read straight after the text is set, with no button press, so the test
        ' relies on the form recomputing its answer as each box changes. The confidence level
        ' stays at its starting value of 95%.
        Dim form = New frmMain().frmBin
        form.txtprob.Text = "0.2"
        form.txtWidth.Text = "0.05"
        ' 4 * 0.2 * 0.8 * 1.959964^2 / 0.05^2 = 983.41
        Assert.Equal("The required sample size is 984", form.lblAns.Text)
    End Sub

    <Fact>
    Public Sub SwitchingTheConfidenceLevelRecomputesWithTheNewLevel()
        ' Only the level buttons change here, so every expected size rests on the form's starting
        ' probability and width.
        Dim form = New frmMain().frmBin
        ' p = 0.5, width 0.10: 100 * z^2, rounded up
        form.opt99.Checked = True
        ' Checking an option button is enough to recompute: 100 * 2.575829^2 = 663.49, which
        ' rounds up to 664.
        Assert.Equal("The required sample size is 664", form.lblAns.Text)
        form.opt90.Checked = True
        ' 100 * 1.644854^2 = 270.55, which rounds up to 271.
        Assert.Equal("The required sample size is 271", form.lblAns.Text)
        form.opt80.Checked = True
        ' 100 * 1.281552^2 = 164.24, which rounds up to 165.
        Assert.Equal("The required sample size is 165", form.lblAns.Text)
        ' Going back to 95% checks that the starting level also recomputes when it is chosen
        ' again: 100 * 1.959964^2 = 384.15, so 385.
        form.opt95.Checked = True
        Assert.Equal("The required sample size is 385", form.lblAns.Text)
    End Sub

    <Theory>
    <InlineData("abc", "0.1", "Error, non-numeric entry")>
    <InlineData("0.5", "abc", "Error, non-numeric entry")>
    <InlineData("1.5", "0.1", "Error, ensure  0 < probability < 1")>
    <InlineData("-0.1", "0.1", "Error, ensure  0 < probability < 1")>
    <InlineData("0.5", "0", "Error, ensure  CI width > 0")>
    <InlineData("0.5", "0.00001", "Sample size > 2 billion...experiment seems infeasible!")>
    Public Sub InvalidInputsShowTheirError(prob As String, width As String, expected As String)
        ' Messages must match character for character, including the double space in the
        ' probability message. For the last row, 4 * 0.5 * 0.5 * 1.959964^2 / 0.00001^2 is about
        ' 3.84e10, which is above the two-billion limit.
        Dim form = New frmMain().frmBin
        form.txtprob.Text = prob
        form.txtWidth.Text = width
        Assert.Equal(expected, form.lblAns.Text)
    End Sub
End Class

Public Class TwoBinomialTests

    <Fact>
    Public Sub EqualGroupsGiveOneSizePerGroupRoundedUp()
        ' Width and group ratio keep their starting values of 0.1 and 1, so one size is reported
        ' for both groups.
        Dim form = New frmMain().frmTwoBin
        form.txtProb1.Text = "0.3"
        form.txtProb2.Text = "0.4"
        ' 4 * (0.21 + 0.24) * 1.959964^2 / 0.1^2 = 691.46
        Assert.Equal("The required sample size is  692  Per Group", form.lblAns.Text)
    End Sub

    <Fact>
    Public Sub UnequalGroupsSizeGroupTwoFromTheUnroundedGroupOne()
        Dim form = New frmMain().frmTwoBin
        form.txtProb1.Text = "0.3"
        form.txtProb2.Text = "0.4"
        ' Doubling the rounded 508 would give 1016. The expected 1015 shows that group two is
        ' rounded up from 2 * 507.07 instead.
        form.nratio.Text = "2"
        ' 4 * (0.21 + 0.24 / 2) * 1.959964^2 / 0.1^2 = 507.07, and twice that is 1014.15
        Assert.Equal("The required sample sizes are 508 in Group 1 and 1015 in Group 2", form.lblAns.Text)
    End Sub

    <Theory>
    <InlineData("0.5", "0.5", "0.1", "abc", "Error, non-numeric inputs")>
    <InlineData("0.5", "1.2", "0.1", "1", "Error, ensure 0 < probabilities < 1")>
    <InlineData("-0.1", "0.5", "0.1", "1", "Error, ensure 0 < probabilities < 1")>
    <InlineData("0.5", "0.5", "0", "1", "Error, check that CI width > 0")>
    Public Sub InvalidInputsShowTheirError(p1 As String, p2 As String, width As String, ratio As String, expected As String)
        ' All four boxes are set in turn and only the final label is checked, so each row's
        ' message applies to the complete set of inputs.
        Dim form = New frmMain().frmTwoBin
        form.txtProb1.Text = p1
        form.txtProb2.Text = p2
        form.txtWidth.Text = width
        form.nratio.Text = ratio
        Assert.Equal(expected, form.lblAns.Text)
    End Sub
End Class

Public Class PoissonTests

    <Fact>
    Public Sub MarginGivesTheSizeRoundedUpAndANonNumericMarginLeavesIt()
        Dim form = New frmMain().frmPoisson
        ' The answer appears in ssPoisson, not lblAns, and uses the 95% level the form starts
        ' with.
        form.txtMargin.Text = "10"
        ' (1.959964 / 0.10)^2 = 384.15
        Dim expected = "The sample size which is necessary to estimate incidence rate to within 10% of its value at the level 95% is 385."
        Assert.Equal(expected, form.ssPoisson.Text)
        ' A non-numeric margin must leave the previous answer in place rather than replace it with
        ' an error.
        form.txtMargin.Text = "x"
        Assert.Equal(expected, form.ssPoisson.Text)
    End Sub
End Class

Public Class SingleNormalTests

    <Fact>
    Public Sub SdAndWidthGiveTheSizeRoundedUp()
        ' The width keeps its starting value of 1, matching the divisor 1^2 in the figure below.
        ' Note the two spaces before the number in the expected text.
        Dim form = New frmMain().frmNorm
        form.txtSD.Text = "2"
        ' 4 * 2^2 * 1.959964^2 / 1^2 = 61.46
        Assert.Equal("The required sample size is  62", form.lblAns.Text)
    End Sub

    <Theory>
    <InlineData("0", "1", "Error, ensure SD > 0")>
    <InlineData("1", "0", "Error, ensure w > 0")>
    <InlineData("abc", "1", "Error, non-numeric entry")>
    <InlineData("1", "abc", "Error, non-numeric entry")>
    Public Sub InvalidInputsShowTheirError(sd As String, width As String, expected As String)
        Dim form = New frmMain().frmNorm
        form.txtSD.Text = sd
        form.txtWidth.Text = width
        Assert.Equal(expected, form.lblAns.Text)
    End Sub
End Class

Public Class TwoNormalTests

    <Fact>
    Public Sub EqualGroupsGiveOneSizePerGroupRoundedUp()
        Dim form = New frmMain().frmTwoNorm
        ' SD1 keeps its starting value of 1, which gives the 1 + 4 below. The ratio stays at 1, so
        ' one size is reported per group.
        form.txtSD2.Text = "2"
        form.txtWidth.Text = "2"
        ' 4 * (1 + 4) * 1.959964^2 / 2^2 = 19.21
        Assert.Equal("The required sample size is  20  Per Group", form.lblAns.Text)
    End Sub

    <Fact>
    Public Sub UnequalGroupsSizeGroupTwoFromTheUnroundedGroupOne()
        Dim form = New frmMain().frmTwoNorm
        ' SDs and width keep their starting values of 1. Rounding group one first would give 2 *
        ' 24 = 48, so the expected 47 shows that group two comes from the unrounded 23.05.
        form.nratio.Text = "2"
        ' 4 * (1 + 1 / 2) * 1.959964^2 = 23.05, and twice that is 46.10
        Assert.Equal("The required sample sizes are 24 in Group 1 and 47 in Group 2", form.lblAns.Text)
    End Sub

    <Theory>
    <InlineData("-1", "1", "1", "1", "Error, check that your SD's are >= 0")>
    <InlineData("1", "-1", "1", "1", "Error, check that your SD's are >= 0")>
    <InlineData("1", "1", "1", "0", "Error, n2/n1 ratio must be > 0")>
    <InlineData("1", "1", "0", "1", "Error, widths must be > 0")>
    Public Sub InvalidInputsShowTheirError(sd1 As String, sd2 As String, width As String, ratio As String, expected As String)
        ' A negative SD in either box gets the message for SDs >= 0, while a zero ratio and a zero
        ' width each get their own message.
        Dim form = New frmMain().frmTwoNorm
        form.txtSD1.Text = sd1
        form.txtSD2.Text = sd2
        form.txtWidth.Text = width
        form.nratio.Text = ratio
        Assert.Equal(expected, form.lblAns.Text)
    End Sub
End Class
