''' <summary>
''' Main form where the user picks one of five option buttons and presses Go to open the matching
''' dialog form, staying hidden until that dialog closes. A shared default instance is kept; the
''' constructor registers itself as that instance when DefInstance is building it, or when this
''' class declares the assembly's entry point.
''' </summary>
Friend Class frmMain
	Inherits System.Windows.Forms.Form
	
	Private Shared m_vb6FormDefInstance As frmMain
	''' <summary>
	''' Set only while DefInstance's getter constructs a form, so the constructor stores that new
	''' form as the default instance.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean
	
	''' <summary>
	''' Each dialog form is created once with this form and reused for every Go click.
	''' </summary>
	Public frmBin As New frmBin()
	Public frmTwoBin As New frmTwoBin()
	Public frmNorm As New frmNorm()
	Public frmTwoNorm As New frmTwoNorm()
	Public frmPoisson As New frmPoisson()

	<System.STAThread()> Public Shared Sub Main()
		System.Windows.Forms.Application.Run(New frmMain())
	End Sub

	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					If System.Reflection.Assembly.GetExecutingAssembly().EntryPoint.DeclaringType Is Me.GetType() Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		InitializeComponent()
	End Sub

	Public Shared Property DefInstance() As frmMain
		Get
			' A closed (disposed) default instance is replaced by a fresh form.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmMain()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property

	Private Sub cmdGo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGo.Click
		Me.Hide()
		If optBin.Checked Then 
			' ShowDialog blocks until the dialog closes; if no option is checked, the form is
			' simply shown again.
			frmBin.ShowDialog()
		ElseIf optTwoBin.Checked Then 
			frmTwoBin.ShowDialog()
		ElseIf optPoisson.Checked Then 
			frmPoisson.ShowDialog()
		ElseIf optNorm.Checked Then 
			frmNorm.ShowDialog()
		ElseIf optTwoNorm.Checked Then 
			frmTwoNorm.ShowDialog()
		End If
		Me.Show
	End Sub
	
	Private Sub cmdQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQuit.Click
		Me.Close()
	End Sub
	
	Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' Starts with an option checked so Go always opens a dialog.
		optBin.Checked = True
	End Sub
End Class
