<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPoisson
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.cmdBack = New System.Windows.Forms.Button()
		Me.ssPoisson = New System.Windows.Forms.Label()
		Me.txtMargin = New System.Windows.Forms.TextBox()
		Me.lblMargin = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.fraCoef = New System.Windows.Forms.GroupBox()
		Me.opt80 = New System.Windows.Forms.RadioButton()
		Me.opt90 = New System.Windows.Forms.RadioButton()
		Me.opt99 = New System.Windows.Forms.RadioButton()
		Me.opt95 = New System.Windows.Forms.RadioButton()
		Me.fraCoef.SuspendLayout()
		Me.SuspendLayout()
		'
		'cmdBack
		'
		Me.cmdBack.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBack.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBack.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdBack.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBack.Location = New System.Drawing.Point(32, 184)
		Me.cmdBack.Name = "cmdBack"
		Me.cmdBack.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBack.Size = New System.Drawing.Size(145, 65)
		Me.cmdBack.TabIndex = 7
		Me.cmdBack.Text = "Back to Main Page"
		'
		'ssPoisson
		'
		Me.ssPoisson.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ssPoisson.Location = New System.Drawing.Point(216, 96)
		Me.ssPoisson.Name = "ssPoisson"
		Me.ssPoisson.Size = New System.Drawing.Size(272, 64)
		Me.ssPoisson.TabIndex = 8
		'
		'txtMargin
		'
		Me.txtMargin.Location = New System.Drawing.Point(80, 104)
		Me.txtMargin.Name = "txtMargin"
		Me.txtMargin.Size = New System.Drawing.Size(32, 21)
		Me.txtMargin.TabIndex = 9
		Me.txtMargin.Text = "5"
		Me.txtMargin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblMargin
		'
		Me.lblMargin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMargin.Location = New System.Drawing.Point(32, 104)
		Me.lblMargin.Name = "lblMargin"
		Me.lblMargin.Size = New System.Drawing.Size(48, 16)
		Me.lblMargin.TabIndex = 10
		Me.lblMargin.Text = "Margin"
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(104, 88)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(8, 16)
		Me.Label1.TabIndex = 11
		Me.Label1.Text = "e"
		'
		'fraCoef
		'
		Me.fraCoef.BackColor = System.Drawing.SystemColors.Control
		Me.fraCoef.Controls.Add(Me.opt80)
		Me.fraCoef.Controls.Add(Me.opt90)
		Me.fraCoef.Controls.Add(Me.opt99)
		Me.fraCoef.Controls.Add(Me.opt95)
		Me.fraCoef.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraCoef.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraCoef.Location = New System.Drawing.Point(32, 24)
		Me.fraCoef.Name = "fraCoef"
		Me.fraCoef.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraCoef.Size = New System.Drawing.Size(456, 57)
		Me.fraCoef.TabIndex = 12
		Me.fraCoef.TabStop = False
		Me.fraCoef.Text = "Select the desired confidence level:"
		'
		'opt80
		'
		Me.opt80.BackColor = System.Drawing.SystemColors.Control
		Me.opt80.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt80.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opt80.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opt80.Location = New System.Drawing.Point(264, 16)
		Me.opt80.Name = "opt80"
		Me.opt80.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt80.Size = New System.Drawing.Size(81, 33)
		Me.opt80.TabIndex = 14
		Me.opt80.TabStop = True
		Me.opt80.Text = "80%"
		'
		'opt90
		'
		Me.opt90.BackColor = System.Drawing.SystemColors.Control
		Me.opt90.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt90.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opt90.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opt90.Location = New System.Drawing.Point(176, 16)
		Me.opt90.Name = "opt90"
		Me.opt90.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt90.Size = New System.Drawing.Size(81, 33)
		Me.opt90.TabIndex = 13
		Me.opt90.TabStop = True
		Me.opt90.Text = "90%"
		'
		'opt99
		'
		Me.opt99.BackColor = System.Drawing.SystemColors.Control
		Me.opt99.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt99.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opt99.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opt99.Location = New System.Drawing.Point(16, 16)
		Me.opt99.Name = "opt99"
		Me.opt99.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt99.Size = New System.Drawing.Size(81, 33)
		Me.opt99.TabIndex = 12
		Me.opt99.TabStop = True
		Me.opt99.Text = "99%"
		'
		'opt95
		'
		Me.opt95.BackColor = System.Drawing.SystemColors.Control
		Me.opt95.Checked = True
		Me.opt95.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt95.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opt95.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opt95.Location = New System.Drawing.Point(96, 16)
		Me.opt95.Name = "opt95"
		Me.opt95.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt95.Size = New System.Drawing.Size(81, 33)
		Me.opt95.TabIndex = 11
		Me.opt95.TabStop = True
		Me.opt95.Text = "95%"
		'
		'frmPoisson
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
		Me.ClientSize = New System.Drawing.Size(504, 273)
		Me.Controls.Add(Me.fraCoef)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.lblMargin)
		Me.Controls.Add(Me.txtMargin)
		Me.Controls.Add(Me.ssPoisson)
		Me.Controls.Add(Me.cmdBack)
		Me.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Me.Name = "frmPoisson"
		Me.Text = "Poisson parameter"
		Me.fraCoef.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Public WithEvents cmdBack As System.Windows.Forms.Button
	Friend WithEvents ssPoisson As System.Windows.Forms.Label
	Friend WithEvents txtMargin As System.Windows.Forms.TextBox
	Friend WithEvents lblMargin As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents fraCoef As System.Windows.Forms.GroupBox
	Public WithEvents opt80 As System.Windows.Forms.RadioButton
	Public WithEvents opt90 As System.Windows.Forms.RadioButton
	Public WithEvents opt99 As System.Windows.Forms.RadioButton
	Public WithEvents opt95 As System.Windows.Forms.RadioButton
#End Region 
End Class
