Partial Class frmNorm
#Region "Windows Form Designer generated code "
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents opt80 As System.Windows.Forms.RadioButton
	Public WithEvents opt90 As System.Windows.Forms.RadioButton
	Public WithEvents opt99 As System.Windows.Forms.RadioButton
	Public WithEvents opt95 As System.Windows.Forms.RadioButton
	Public WithEvents cmdBack As System.Windows.Forms.Button
	Public WithEvents txtWidth As System.Windows.Forms.TextBox
	Public WithEvents txtSD As System.Windows.Forms.TextBox
	Public WithEvents fraCoef As System.Windows.Forms.GroupBox
	Public WithEvents lblAns As System.Windows.Forms.Label
	Public WithEvents lblaccu As System.Windows.Forms.Label
	Public WithEvents lblSD As System.Windows.Forms.Label
	Public WithEvents lblLevel As System.Windows.Forms.Label
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.opt80 = New System.Windows.Forms.RadioButton
		Me.opt90 = New System.Windows.Forms.RadioButton
		Me.opt99 = New System.Windows.Forms.RadioButton
		Me.opt95 = New System.Windows.Forms.RadioButton
		Me.cmdBack = New System.Windows.Forms.Button
		Me.txtWidth = New System.Windows.Forms.TextBox
		Me.txtSD = New System.Windows.Forms.TextBox
		Me.fraCoef = New System.Windows.Forms.GroupBox
		Me.lblAns = New System.Windows.Forms.Label
		Me.lblaccu = New System.Windows.Forms.Label
		Me.lblSD = New System.Windows.Forms.Label
		Me.lblLevel = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.opt80.BackColor = System.Drawing.SystemColors.Control
		Me.opt80.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt80.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opt80.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opt80.Location = New System.Drawing.Point(280, 112)
		Me.opt80.Name = "opt80"
		Me.opt80.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt80.Size = New System.Drawing.Size(81, 33)
		Me.opt80.TabIndex = 10
		Me.opt80.TabStop = True
		Me.opt80.Text = "80%"
		Me.opt90.BackColor = System.Drawing.SystemColors.Control
		Me.opt90.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt90.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opt90.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opt90.Location = New System.Drawing.Point(192, 112)
		Me.opt90.Name = "opt90"
		Me.opt90.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt90.Size = New System.Drawing.Size(81, 33)
		Me.opt90.TabIndex = 9
		Me.opt90.TabStop = True
		Me.opt90.Text = "90%"
		Me.opt99.BackColor = System.Drawing.SystemColors.Control
		Me.opt99.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt99.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opt99.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opt99.Location = New System.Drawing.Point(32, 112)
		Me.opt99.Name = "opt99"
		Me.opt99.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt99.Size = New System.Drawing.Size(81, 33)
		Me.opt99.TabIndex = 8
		Me.opt99.TabStop = True
		Me.opt99.Text = "99%"
		Me.opt95.BackColor = System.Drawing.SystemColors.Control
		Me.opt95.Checked = True
		Me.opt95.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt95.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opt95.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opt95.Location = New System.Drawing.Point(112, 112)
		Me.opt95.Name = "opt95"
		Me.opt95.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt95.Size = New System.Drawing.Size(81, 33)
		Me.opt95.TabIndex = 7
		Me.opt95.TabStop = True
		Me.opt95.Text = "95%"
		Me.cmdBack.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBack.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBack.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdBack.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBack.Location = New System.Drawing.Point(24, 352)
		Me.cmdBack.Name = "cmdBack"
		Me.cmdBack.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBack.Size = New System.Drawing.Size(145, 65)
		Me.cmdBack.TabIndex = 6
		Me.cmdBack.Text = "Back to Main Page"
		Me.txtWidth.AcceptsReturn = True
		Me.txtWidth.AutoSize = False
		Me.txtWidth.BackColor = System.Drawing.SystemColors.Window
		Me.txtWidth.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtWidth.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtWidth.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtWidth.Location = New System.Drawing.Point(528, 192)
		Me.txtWidth.MaxLength = 0
		Me.txtWidth.Name = "txtWidth"
		Me.txtWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtWidth.Size = New System.Drawing.Size(81, 41)
		Me.txtWidth.TabIndex = 5
		Me.txtWidth.Text = "1.0"
		Me.txtSD.AcceptsReturn = True
		Me.txtSD.AutoSize = False
		Me.txtSD.BackColor = System.Drawing.SystemColors.Window
		Me.txtSD.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSD.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSD.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSD.Location = New System.Drawing.Point(528, 272)
		Me.txtSD.MaxLength = 0
		Me.txtSD.Name = "txtSD"
		Me.txtSD.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSD.Size = New System.Drawing.Size(81, 41)
		Me.txtSD.TabIndex = 3
		Me.txtSD.Text = "1.0"
		Me.fraCoef.BackColor = System.Drawing.SystemColors.Control
		Me.fraCoef.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraCoef.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraCoef.Location = New System.Drawing.Point(24, 96)
		Me.fraCoef.Name = "fraCoef"
		Me.fraCoef.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraCoef.Size = New System.Drawing.Size(361, 57)
		Me.fraCoef.TabIndex = 1
		Me.fraCoef.TabStop = False
		Me.fraCoef.Text = "Select One"
		Me.lblAns.BackColor = System.Drawing.SystemColors.Control
		Me.lblAns.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblAns.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAns.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAns.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAns.Location = New System.Drawing.Point(216, 352)
		Me.lblAns.Name = "lblAns"
		Me.lblAns.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAns.Size = New System.Drawing.Size(401, 65)
		Me.lblAns.TabIndex = 11
		Me.lblAns.Text = "The required sample size is  16"
		Me.lblaccu.BackColor = System.Drawing.SystemColors.Control
		Me.lblaccu.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblaccu.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblaccu.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblaccu.Location = New System.Drawing.Point(16, 192)
		Me.lblaccu.Name = "lblaccu"
		Me.lblaccu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblaccu.Size = New System.Drawing.Size(489, 41)
		Me.lblaccu.TabIndex = 4
		Me.lblaccu.Text = "What would you like the TOTAL WIDTH of your CI to be?"
		Me.lblSD.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.lblSD.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSD.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSD.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSD.Location = New System.Drawing.Point(16, 272)
		Me.lblSD.Name = "lblSD"
		Me.lblSD.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSD.Size = New System.Drawing.Size(401, 41)
		Me.lblSD.TabIndex = 2
		Me.lblSD.Text = "What is your guess for the standard deviation?"
		Me.lblLevel.BackColor = System.Drawing.SystemColors.Control
		Me.lblLevel.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLevel.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLevel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLevel.Location = New System.Drawing.Point(24, 32)
		Me.lblLevel.Name = "lblLevel"
		Me.lblLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLevel.Size = New System.Drawing.Size(337, 33)
		Me.lblLevel.TabIndex = 0
		Me.lblLevel.Text = "Select the desired confidence level:"
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.ClientSize = New System.Drawing.Size(687, 459)
		Me.Controls.Add(opt80)
		Me.Controls.Add(opt90)
		Me.Controls.Add(opt99)
		Me.Controls.Add(opt95)
		Me.Controls.Add(cmdBack)
		Me.Controls.Add(txtWidth)
		Me.Controls.Add(txtSD)
		Me.Controls.Add(fraCoef)
		Me.Controls.Add(lblAns)
		Me.Controls.Add(lblaccu)
		Me.Controls.Add(lblSD)
		Me.Controls.Add(lblLevel)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(9, 25)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmNorm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Single Normal"
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
