Partial Class frmMain
#Region "Windows Form Designer generated code "
	
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing AndAlso Not components Is Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(Disposing)
	End Sub
	
	'required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cmdQuit As System.Windows.Forms.Button
	Public WithEvents cmdGo As System.Windows.Forms.Button
	Public WithEvents lbl As System.Windows.Forms.Label
	Public WithEvents optTwoNorm As System.Windows.Forms.RadioButton
	Public WithEvents optNorm As System.Windows.Forms.RadioButton
	Public WithEvents optPoisson As System.Windows.Forms.RadioButton
	Public WithEvents optTwoBin As System.Windows.Forms.RadioButton
	Public WithEvents fraChoose As System.Windows.Forms.GroupBox
	Public WithEvents optBin As System.Windows.Forms.RadioButton
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdQuit = New System.Windows.Forms.Button()
		Me.cmdGo = New System.Windows.Forms.Button()
		Me.lbl = New System.Windows.Forms.Label()
		Me.optTwoNorm = New System.Windows.Forms.RadioButton()
		Me.optNorm = New System.Windows.Forms.RadioButton()
		Me.optPoisson = New System.Windows.Forms.RadioButton()
		Me.optTwoBin = New System.Windows.Forms.RadioButton()
		Me.fraChoose = New System.Windows.Forms.GroupBox()
		Me.optBin = New System.Windows.Forms.RadioButton()
		Me.fraChoose.SuspendLayout()
		Me.SuspendLayout()
		'
		'cmdQuit
		'
		Me.cmdQuit.BackColor = System.Drawing.SystemColors.Control
		Me.cmdQuit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdQuit.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdQuit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdQuit.Location = New System.Drawing.Point(480, 248)
		Me.cmdQuit.Name = "cmdQuit"
		Me.cmdQuit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdQuit.Size = New System.Drawing.Size(97, 89)
		Me.cmdQuit.TabIndex = 6
		Me.cmdQuit.Text = "Quit"
		Me.ToolTip1.SetToolTip(Me.cmdQuit, "Click to quit the program")
		'
		'cmdGo
		'
		Me.cmdGo.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGo.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGo.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGo.Location = New System.Drawing.Point(480, 96)
		Me.cmdGo.Name = "cmdGo"
		Me.cmdGo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGo.Size = New System.Drawing.Size(97, 89)
		Me.cmdGo.TabIndex = 5
		Me.cmdGo.Text = "GO"
		Me.ToolTip1.SetToolTip(Me.cmdGo, "Click to calculate a sample size")
		'
		'lbl
		'
		Me.lbl.BackColor = System.Drawing.SystemColors.Control
		Me.lbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.Location = New System.Drawing.Point(24, 24)
		Me.lbl.Name = "lbl"
		Me.lbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl.Size = New System.Drawing.Size(553, 33)
		Me.lbl.TabIndex = 0
		Me.lbl.Text = " Select the type of sample size calculation you wish to perform:"
		'
		'optTwoNorm
		'
		Me.optTwoNorm.BackColor = System.Drawing.SystemColors.Control
		Me.optTwoNorm.Cursor = System.Windows.Forms.Cursors.Default
		Me.optTwoNorm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optTwoNorm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optTwoNorm.Location = New System.Drawing.Point(48, 240)
		Me.optTwoNorm.Name = "optTwoNorm"
		Me.optTwoNorm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optTwoNorm.Size = New System.Drawing.Size(193, 33)
		Me.optTwoNorm.TabIndex = 4
		Me.optTwoNorm.TabStop = True
		Me.optTwoNorm.Text = "Difference between &two Normals"
		'
		'optNorm
		'
		Me.optNorm.BackColor = System.Drawing.SystemColors.Control
		Me.optNorm.Cursor = System.Windows.Forms.Cursors.Default
		Me.optNorm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optNorm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optNorm.Location = New System.Drawing.Point(48, 192)
		Me.optNorm.Name = "optNorm"
		Me.optNorm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optNorm.Size = New System.Drawing.Size(137, 33)
		Me.optNorm.TabIndex = 3
		Me.optNorm.TabStop = True
		Me.optNorm.Text = "Single &Normal"
		'
		'optPoisson
		'
		Me.optPoisson.BackColor = System.Drawing.SystemColors.Control
		Me.optPoisson.Cursor = System.Windows.Forms.Cursors.Default
		Me.optPoisson.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optPoisson.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optPoisson.Location = New System.Drawing.Point(48, 144)
		Me.optPoisson.Name = "optPoisson"
		Me.optPoisson.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optPoisson.Size = New System.Drawing.Size(193, 33)
		Me.optPoisson.TabIndex = 5
		Me.optPoisson.TabStop = True
		Me.optPoisson.Text = "&Poisson parameter"
		'
		'optTwoBin
		'
		Me.optTwoBin.BackColor = System.Drawing.SystemColors.Control
		Me.optTwoBin.Cursor = System.Windows.Forms.Cursors.Default
		Me.optTwoBin.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optTwoBin.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optTwoBin.Location = New System.Drawing.Point(48, 88)
		Me.optTwoBin.Name = "optTwoBin"
		Me.optTwoBin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optTwoBin.Size = New System.Drawing.Size(193, 33)
		Me.optTwoBin.TabIndex = 2
		Me.optTwoBin.TabStop = True
		Me.optTwoBin.Text = "&Difference between two Binomials"
		'
		'fraChoose
		'
		Me.fraChoose.BackColor = System.Drawing.SystemColors.Control
		Me.fraChoose.Controls.Add(Me.optBin)
		Me.fraChoose.Controls.Add(Me.optTwoNorm)
		Me.fraChoose.Controls.Add(Me.optNorm)
		Me.fraChoose.Controls.Add(Me.optPoisson)
		Me.fraChoose.Controls.Add(Me.optTwoBin)
		Me.fraChoose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraChoose.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraChoose.Location = New System.Drawing.Point(48, 88)
		Me.fraChoose.Name = "fraChoose"
		Me.fraChoose.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraChoose.Size = New System.Drawing.Size(313, 320)
		Me.fraChoose.TabIndex = 1
		Me.fraChoose.TabStop = False
		Me.fraChoose.Text = "Choose One"
		'
		'optBin
		'
		Me.optBin.BackColor = System.Drawing.SystemColors.Control
		Me.optBin.Cursor = System.Windows.Forms.Cursors.Default
		Me.optBin.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optBin.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBin.Location = New System.Drawing.Point(48, 40)
		Me.optBin.Name = "optBin"
		Me.optBin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optBin.Size = New System.Drawing.Size(193, 33)
		Me.optBin.TabIndex = 6
		Me.optBin.TabStop = True
		Me.optBin.Text = "Single &Binomial"
		'
		'frmMain
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(723, 512)
		Me.Controls.Add(Me.cmdQuit)
		Me.Controls.Add(Me.cmdGo)
		Me.Controls.Add(Me.fraChoose)
		Me.Controls.Add(Me.lbl)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(13, 29)
		Me.Name = "frmMain"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Quinn's Simple Sample Size Calculator"
		Me.fraChoose.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
