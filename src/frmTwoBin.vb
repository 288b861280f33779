' Sizes a two-group study so that the confidence interval for the difference of two proportions
' has a chosen total width. Every edit to either probability, the width or the n2/n1 ratio, and
' each choice of a confidence level, calls calculate. calculate reads all inputs afresh, validates
' them and writes either an error or the group sizes to lblAns. Nothing is kept between calls; the
' controls are the only state.
Option Strict Off
Option Explicit On
Friend Class frmTwoBin
	Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As frmTwoBin
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Returns the shared default form, building a new one when none exists or the last one was
    ''' disposed. The flag set around the constructor call tells New that this instance is the
    ''' default.
    ''' </summary>
    Public Shared Property DefInstance() As frmTwoBin
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmTwoBin
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmTwoBin)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        ' A form built directly, not through DefInstance, becomes the default only if it is the
        ' first instance of the start-up form's type.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' Any exception from the entry-point lookup is ignored, so the form is still built
                ' but is not made the default.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
#End Region

    Private Sub cmdBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBack.Click
        Me.Close()
    End Sub

    Private Sub calculate()
        Dim p1, p2, n, ratio, n2, w, factor As Double

        ' These are two-sided standard normal critical values for 99, 95, 90 and 80 percent
        ' confidence. If no option is checked, factor stays 0 and the computed size is 0.
        If opt99.Checked Then factor = 2.575829
        If opt95.Checked Then factor = 1.959964
        If opt90.Checked Then factor = 1.644854
        If opt80.Checked Then factor = 1.281552

        ' calculate runs on every keystroke, so incomplete entries end here instead of reaching
        ' CDbl.
        If Not IsNumeric(txtProb1.Text) Or Not IsNumeric(txtProb2.Text) Or Not IsNumeric(txtWidth.Text) Or Not IsNumeric(nratio.Text) Then
            lblAns.Text = "Error, non-numeric inputs"
            Exit Sub
        End If

        p1 = CDbl(txtProb1.Text)
        p2 = CDbl(txtProb2.Text)
        w = CDbl(txtWidth.Text)
        ratio = CDbl(nratio.Text)

        If (p1 >= 1 Or p1 <= 0 Or p2 >= 1 Or p2 <= 0) Then
            lblAns.Text = "Error, ensure 0 < probabilities < 1"
            Exit Sub
        End If

        If w <= 0 Then
            lblAns.Text = "Error, check that CI width > 0"
            Exit Sub
        End If

        If ratio <= 0 Then
            lblAns.Text = "Error, n2/n1 ratio must be > 0"
            Exit Sub
        End If

        ' Total width w means a half-width of w/2, hence the factor 4. With the
        ' defaults (p1 = p2 = 0.5, w = 0.10, ratio 1, 95%): 4 × 0.5 × 3.8415 / 0.01
        ' ≈ 768.3, which is rounded up to 769.
        n = 4 * ((p1 * (1 - p1)) + (p2 * (1 - p2) / ratio)) * (factor ^ 2) / (w ^ 2)

        ' Sizes above two billion are reported as infeasible instead of being printed.
        If n > 2000000000 Then
            lblAns.Text = "Sample size > 2 billion...experiment seems infeasible!"
            Exit Sub

        ElseIf ratio = 1 Then
            n = Math.Ceiling(n)
            lblAns.Text = "The required sample size is  " + CStr(n) + "  Per Group"
            Exit Sub
        Else
            ' Group 2 is sized from the unrounded group 1 size, so each count is rounded up only
            ' once.
            n2 = ratio * n
            ' With ratio 2 and the other defaults, the group 2 term halves to 0.125. That gives n
            ' ≈ 576.2 and n2 ≈ 1152.4, shown as 577 and 1153.
            n = Math.Ceiling(n)
            n2 = Math.Ceiling(n2)
            lblAns.Text = "The required sample sizes are " & n & " in Group 1 and " & n2 & " in Group 2"
        End If

        Exit Sub

    End Sub

    Private Sub opt99_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt99.CheckedChanged
        ' CheckedChanged fires for both the button being cleared and the one being set. Testing
        ' Checked, which is late-bound under Option Strict Off, limits recalculation to the newly
        ' selected level.
        If eventSender.Checked Then

            lblAns.Text = " "
            calculate()
        End If
    End Sub

    Private Sub opt95_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt95.CheckedChanged
        If eventSender.Checked Then

            lblAns.Text = " "
            calculate()
        End If
    End Sub

    Private Sub opt90_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt90.CheckedChanged
        If eventSender.Checked Then

            lblAns.Text = " "
            calculate()
        End If
    End Sub

    Private Sub opt80_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt80.CheckedChanged
        If eventSender.Checked Then

            lblAns.Text = " "
            calculate()
        End If
    End Sub

    ''' <summary>
    ''' The answer is recalculated after each change, so it always reflects the current text without
    ''' a separate button.
    ''' </summary>
    Private Sub txtProb1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProb1.TextChanged
        calculate()
    End Sub

    Private Sub txtProb2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProb2.TextChanged
        calculate()
    End Sub

    Private Sub txtWidth_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtWidth.TextChanged
        lblAns.Text = " "
        calculate()
    End Sub

    Private Sub nratio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nratio.TextChanged
        calculate()
    End Sub
End Class
