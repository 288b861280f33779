' Computes the sample size needed for a simple random sample to estimate a proportion within a
' chosen total confidence-interval width, and shows the result in lblAns. Each edit to the
' probability or width box calls calculate, and so does each confidence option that becomes
' checked; calculate reads the controls, validates them and writes either the size or an error
' message. DefInstance keeps one shared form, creating a new one when none exists or the last was
' disposed.
Option Strict Off
Option Explicit On
Friend Class frmBin
	Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As frmBin
    ''' <summary>
    ''' True only while DefInstance is constructing the shared form.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As frmBin
        Get
            ' A disposed form cannot be shown again, so a disposed instance is replaced just like
            ' a missing one.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmBin()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmBin)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region
    Private Sub cmdBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBack.Click
        Me.Close()

    End Sub
    Private Sub cmdCalc_Click()

        'used to find the required sample size of a complete, simple random sample, for a given desired confidence interval width and a
        'given predicted probability of success

        calculate()

    End Sub

    Private Sub calculate()

        Dim Sample As Integer
        Dim estimate, conf As Double
        Dim prob, width As Double

        'set the desired confidence level ******
        If opt99.Checked = True Then
            ' These are two-sided standard normal critical values; if no option is checked, conf
            ' stays 0 and the size comes out as 0.
            conf = 2.575829
        End If
        If opt95.Checked = True Then
            conf = 1.959964
        End If
        If opt90.Checked = True Then
            conf = 1.644854
        End If
        If opt80.Checked = True Then
            conf = 1.281552
        End If
        '*****************************************

        If IsNumeric(txtprob.Text) = False Then
            GoTo NonNum
        End If
        If IsNumeric(txtWidth.Text) = False Then
            GoTo NonNum
        Else
            ' Both texts passed IsNumeric, so these CDbl calls do not throw.
            prob = CDbl(txtprob.Text)
            width = CDbl(txtWidth.Text)
            ' The endpoints are excluded because p of 0 or 1 makes p(1-p) zero and would report a
            ' size of 0.
            If prob >= 1 Or prob <= 0 Then
                lblAns.Text = "Error, ensure  0 < probability < 1"
            ElseIf width <= 0 Then
                lblAns.Text = "Error, ensure  CI width > 0"
            Else
                ' Total width w = 2*z*sqrt(p(1-p)/n), solved for n. Example: p = 0.5, w = 0.10 at
                ' 95% gives 4*0.25*1.959964^2/0.01 = 384.15, rounded up to 385.
                estimate = 4 * prob * (1 - prob) * (conf ^ 2) / width ^ 2
                ' Integer tops out near 2.147 billion, so this cap keeps CInt from overflowing
                ' after rounding up.
                If estimate > 2000000000.0# Then
                    GoTo SizeErr
                Else
                    Sample = CInt(Math.Ceiling(estimate))
                End If
                lblAns.Text = "The required sample size is " & CStr(Sample)
            End If

        End If
        GoTo fin
NonNum:
        lblAns.Text = "Error, non-numeric entry"
        GoTo fin
SizeErr:
        lblAns.Text = "Sample size > 2 billion...experiment seems infeasible!"
fin:
    End Sub

    Private Sub opt99_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt99.CheckedChanged
        ' CheckedChanged fires for the button losing its check as well as the one gaining it, so
        ' testing Checked runs one calculation per switch; Option Strict Off allows the late-bound
        ' Checked call.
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

    Private Sub txtprob_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtprob.TextChanged
        ' This runs on each keystroke, so an empty or half-typed value shows the non-numeric error
        ' until it parses.
        calculate()

    End Sub
    Private Sub txtWidth_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtWidth.TextChanged
        calculate()
    End Sub
End Class
