Option Strict Off
Option Explicit On
Friend Class frmTwoNorm
    Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As frmTwoNorm
    Private Shared m_InitializingDefInstance As Boolean
    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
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
    Public Shared Property DefInstance() As frmTwoNorm
        Get
            ' Close disposes the form, so a fresh instance is built on the next access.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' This flag makes the constructor adopt the new form as the default instance.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmTwoNorm()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmTwoNorm)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region
    Private Sub cmdBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBack.Click
        Me.Close()
    End Sub
    Private Sub calculate()
        Dim n2, SD1, SD2 As Double
        Dim width, ratio, t, n1 As Double
        ' Two-sided standard normal quantiles for each confidence level.
        If opt99.Checked = True Then
            t = 2.575829 '00-- for normal distribution set df=very large
        End If
        If opt95.Checked = True Then
            t = 1.959964
        End If
        If opt90.Checked = True Then
            t = 1.644854
        End If
        If opt80.Checked = True Then
            t = 1.281552
        End If
        'do some clever error checking here
        'convert all text to numeric and check for errors
        'the if has been changed to allow no values to the textboxes(empty strings)
        If Not IsNumeric(txtSD1.Text) Or Not IsNumeric(txtSD2.Text) Or Not IsNumeric(txtWidth.Text) Or Not IsNumeric(nratio.Text) Then
            lblAns.Text = "Error, non-numeric input"
        Else
            SD1 = CDbl(txtSD1.Text)
            SD2 = CDbl(txtSD2.Text)
            width = CDbl(txtWidth.Text)
            ratio = CDbl(nratio.Text)
            'do some more error checking
            If SD1 < 0 Or SD2 < 0 Then
                lblAns.Text = "Error, check that your SD's are >= 0"
            ElseIf width <= 0 Then
                lblAns.Text = "Error, widths must be > 0"
                'aug 03
            ElseIf ratio <= 0 Then
                lblAns.Text = "Error, n2/n1 ratio must be > 0"
            Else
                'do the calculation for CI width
                n1 = 4 * (SD1 ^ 2 + SD2 ^ 2 / ratio) * t ^ 2 / width ^ 2
                ' Example: 95%, both SDs 1, width 1, ratio 1 gives 4*(1+1)*1.959964^2/1 = 30.73,
                ' which rounds up to 31 per group. n1 is the group 1 size from half-width
                ' W/2: n1 = (t/(W/2))^2 * (SD1^2 + SD2^2/ratio).
                If n1 > 2.0E+09 Then 'must use exponential notation for 2 billion
                    lblAns.Text = "Sample size > 2 billion...experiment seems infeasible!"
                Else
                    If ratio = 1 Then
                        n1 = Math.Ceiling(n1)
                        lblAns.Text = "The required sample size is  " & CStr(n1) & "  Per Group"
                    Else
                        ' Group 2 scales the unrounded group 1 size and is rounded up on its own.
                        ' With ratio 2: 23.05 gives 24 in group 1 and 46.1 gives 47 in group 2.
                        n2 = ratio * n1
                        n1 = Math.Ceiling(n1)
                        n2 = Math.Ceiling(n2)
                        lblAns.Text = "The required sample sizes are " & CStr(n1) & " in Group 1 and " & CStr(n2) & " in Group 2"
                    End If
                End If
            End If
        End If
    End Sub
    Private Sub opt99_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt99.CheckedChanged
        ' CheckedChanged fires for the button losing the check and for the one gaining it. This
        ' test makes calculate run once per switch.
        If eventSender.Checked Then
            'the code in this event has been changed for AUG 2003 update since all calculations
            'should be done in the calculate sub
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
    ''' Setting default Text in InitializeComponent raises these handlers. nratio's default is set
    ''' last, so its calculate call replaces lblAns's designer text.
    ''' </summary>
    Private Sub txtSD1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSD1.TextChanged
        calculate()
    End Sub
    Private Sub txtSD2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSD2.TextChanged
        calculate()
    End Sub

    Private Sub txtWidth_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtWidth.TextChanged
        calculate()
    End Sub

    Private Sub nratio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nratio.TextChanged
        ' should always have n1>= 0 go in to do calculate!  checking should handled there and error msgs printed
        calculate()
    End Sub

End Class
