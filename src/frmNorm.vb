' Computes the sample size needed for a confidence interval on a mean with a given total width,
' from a standard deviation and a confidence level, and shows it in lblAns. Every text edit and
' every newly checked option calls calculate, which rereads all inputs and writes either an error
' or the result. A shared default instance is kept: the constructor registers itself when built
' through DefInstance, or when this form is the entry point's declaring type.
Option Strict Off
Option Explicit On

Friend Class frmNorm
	Inherits System.Windows.Forms.Form
	
	Public Sub New()
		MyBase.New()
		' Only the first live instance becomes the default; the DefInstance getter raises
		' m_InitializingDefInstance around its own New call.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					' Any reflection failure, such as a missing entry point, is swallowed and
					' leaves the default unset.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		InitializeComponent()
	End Sub
	
	#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmNorm
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmNorm
		Get
			' A closed and disposed default is replaced by a new form on the next access.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmNorm()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
	#End Region 
	
	Private Sub cmdBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBack.Click
		Me.Close()
	End Sub
	
	Private Sub calculate()
		Dim n As Integer
		Dim n0 As Double
		Dim SD As Double
		Dim w As Double
		Dim z As Double
		
		' These are two-sided standard normal quantiles; if no option is checked, z stays 0 and
		' the result is 0.
		If opt99.Checked Then z = 2.575829
		If opt95.Checked Then z = 1.959964
		If opt90.Checked Then z = 1.644854
		If opt80.Checked Then z = 1.281552
		
		If Not IsNumeric(txtSD.Text) Then
			lblAns.Text = "Error, non-numeric entry"
			Exit Sub
		End If
		
		If Not IsNumeric(txtWidth.Text) Then
			lblAns.Text = "Error, non-numeric entry"
			Exit Sub
		End If
		
		SD = CDbl(txtSD.Text)
		w = CDbl(txtWidth.Text)
		
		If SD <= 0 Then
			lblAns.Text = "Error, ensure SD > 0"
			Exit Sub
		End If
		If w <= 0 Then
			lblAns.Text = "Error, ensure w > 0"
			Exit Sub
		End If
		
		' Total width w means a half-width of w/2, so n = (2·z·SD/w)². With the defaults SD 1, w 1
		' and 95%: 4 × 3.8416 ≈ 15.37, rounded up to 16.
		n0 = ((4 * SD ^ 2 * z ^ 2) / (w ^ 2))
		' The cap keeps CInt from overflowing, since Integer tops out near 2.147 billion.
		If (n0 > 2000000000#) Then
			lblAns.Text = "Sample size > 2 billion...experiment seems infeasible!"
			Exit Sub
		End If
		
		n = CInt(Math.Ceiling(n0))
		lblAns.Text = "The required sample size is  " & CStr(n)
		
	End Sub
	
	Private Sub opt99_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt99.CheckedChanged
		' Option Strict Off lets Checked be read late-bound from Object; the button being
		' unchecked also fires but is skipped, so one choice computes once.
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
	''' Runs on every keystroke, so incomplete entries may show an error until typing ends.
	''' </summary>
	Private Sub txtSD_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSD.TextChanged
		calculate()
	End Sub
	
	Private Sub txtWidth_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtWidth.TextChanged
		calculate()
	End Sub
End Class
