Partial Class frmTwoBin
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents txtProb2 As System.Windows.Forms.TextBox
	Public WithEvents opt80 As System.Windows.Forms.RadioButton
	Public WithEvents opt90 As System.Windows.Forms.RadioButton
	Public WithEvents opt99 As System.Windows.Forms.RadioButton
	Public WithEvents opt95 As System.Windows.Forms.RadioButton
	Public WithEvents cmdBack As System.Windows.Forms.Button
	Public WithEvents txtWidth As System.Windows.Forms.TextBox
	Public WithEvents txtProb1 As System.Windows.Forms.TextBox
	Public WithEvents fraCoef As System.Windows.Forms.GroupBox
	Public WithEvents lblAns As System.Windows.Forms.Label
	Public WithEvents lblProb2 As System.Windows.Forms.Label
	Public WithEvents lblaccu As System.Windows.Forms.Label
	Public WithEvents lblProb1 As System.Windows.Forms.Label
	Public WithEvents lblLevel As System.Windows.Forms.Label
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents lblnratio As System.Windows.Forms.Label
	Public WithEvents nratio As System.Windows.Forms.TextBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtProb2 = New System.Windows.Forms.TextBox
        Me.opt80 = New System.Windows.Forms.RadioButton
        Me.opt90 = New System.Windows.Forms.RadioButton
        Me.opt99 = New System.Windows.Forms.RadioButton
        Me.opt95 = New System.Windows.Forms.RadioButton
        Me.cmdBack = New System.Windows.Forms.Button
        Me.txtWidth = New System.Windows.Forms.TextBox
        Me.txtProb1 = New System.Windows.Forms.TextBox
        Me.fraCoef = New System.Windows.Forms.GroupBox
        Me.lblAns = New System.Windows.Forms.Label
        Me.lblProb2 = New System.Windows.Forms.Label
        Me.lblaccu = New System.Windows.Forms.Label
        Me.lblProb1 = New System.Windows.Forms.Label
        Me.lblLevel = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblnratio = New System.Windows.Forms.Label
        Me.nratio = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtProb2
        '
        Me.txtProb2.AcceptsReturn = True
        Me.txtProb2.AutoSize = False
        Me.txtProb2.BackColor = System.Drawing.SystemColors.Window
        Me.txtProb2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtProb2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProb2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProb2.Location = New System.Drawing.Point(528, 352)
        Me.txtProb2.MaxLength = 0
        Me.txtProb2.Name = "txtProb2"
        Me.txtProb2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtProb2.Size = New System.Drawing.Size(81, 49)
        Me.txtProb2.TabIndex = 12
        Me.txtProb2.Text = "0.5"
        '
        'opt80
        '
        Me.opt80.BackColor = System.Drawing.SystemColors.Control
        Me.opt80.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt80.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt80.Location = New System.Drawing.Point(280, 112)
        Me.opt80.Name = "opt80"
        Me.opt80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt80.Size = New System.Drawing.Size(81, 33)
        Me.opt80.TabIndex = 10
        Me.opt80.TabStop = True
        Me.opt80.Text = "80%"
        '
        'opt90
        '
        Me.opt90.BackColor = System.Drawing.SystemColors.Control
        Me.opt90.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt90.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt90.Location = New System.Drawing.Point(192, 112)
        Me.opt90.Name = "opt90"
        Me.opt90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt90.Size = New System.Drawing.Size(81, 33)
        Me.opt90.TabIndex = 9
        Me.opt90.TabStop = True
        Me.opt90.Text = "90%"
        '
        'opt99
        '
        Me.opt99.BackColor = System.Drawing.SystemColors.Control
        Me.opt99.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt99.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt99.Location = New System.Drawing.Point(32, 112)
        Me.opt99.Name = "opt99"
        Me.opt99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt99.Size = New System.Drawing.Size(81, 33)
        Me.opt99.TabIndex = 8
        Me.opt99.TabStop = True
        Me.opt99.Text = "99%"
        '
        'opt95
        '
        Me.opt95.BackColor = System.Drawing.SystemColors.Control
        Me.opt95.Checked = True
        Me.opt95.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt95.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt95.Location = New System.Drawing.Point(112, 112)
        Me.opt95.Name = "opt95"
        Me.opt95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt95.Size = New System.Drawing.Size(81, 33)
        Me.opt95.TabIndex = 7
        Me.opt95.TabStop = True
        Me.opt95.Text = "95%"
        '
        'cmdBack
        '
        Me.cmdBack.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBack.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBack.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBack.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBack.Location = New System.Drawing.Point(16, 528)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBack.Size = New System.Drawing.Size(145, 72)
        Me.cmdBack.TabIndex = 6
        Me.cmdBack.Text = "Back to Main Page"
        '
        'txtWidth
        '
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
        Me.txtWidth.Text = "0.10"
        '
        'txtProb1
        '
        Me.txtProb1.AcceptsReturn = True
        Me.txtProb1.AutoSize = False
        Me.txtProb1.BackColor = System.Drawing.SystemColors.Window
        Me.txtProb1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtProb1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProb1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProb1.Location = New System.Drawing.Point(528, 272)
        Me.txtProb1.MaxLength = 0
        Me.txtProb1.Name = "txtProb1"
        Me.txtProb1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtProb1.Size = New System.Drawing.Size(81, 41)
        Me.txtProb1.TabIndex = 3
        Me.txtProb1.Text = "0.5"
        '
        'fraCoef
        '
        Me.fraCoef.BackColor = System.Drawing.SystemColors.Control
        Me.fraCoef.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCoef.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraCoef.Location = New System.Drawing.Point(24, 96)
        Me.fraCoef.Name = "fraCoef"
        Me.fraCoef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCoef.Size = New System.Drawing.Size(361, 57)
        Me.fraCoef.TabIndex = 1
        Me.fraCoef.TabStop = False
        Me.fraCoef.Text = "Select One"
        '
        'lblAns
        '
        Me.lblAns.BackColor = System.Drawing.SystemColors.Control
        Me.lblAns.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAns.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAns.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAns.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAns.Location = New System.Drawing.Point(216, 528)
        Me.lblAns.Name = "lblAns"
        Me.lblAns.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAns.Size = New System.Drawing.Size(401, 73)
        Me.lblAns.TabIndex = 13
        Me.lblAns.Text = "The required sample size is  768  per group"
        '
        'lblProb2
        '
        Me.lblProb2.BackColor = System.Drawing.SystemColors.Control
        Me.lblProb2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProb2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProb2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblProb2.Location = New System.Drawing.Point(16, 360)
        Me.lblProb2.Name = "lblProb2"
        Me.lblProb2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProb2.Size = New System.Drawing.Size(481, 65)
        Me.lblProb2.TabIndex = 11
        Me.lblProb2.Text = "What is your predicted probability of success for population 2?"
        '
        'lblaccu
        '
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
        '
        'lblProb1
        '
        Me.lblProb1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lblProb1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProb1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProb1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblProb1.Location = New System.Drawing.Point(16, 272)
        Me.lblProb1.Name = "lblProb1"
        Me.lblProb1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProb1.Size = New System.Drawing.Size(473, 57)
        Me.lblProb1.TabIndex = 2
        Me.lblProb1.Text = "What is your predicted probability of success for population 1?"
        '
        'lblLevel
        '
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
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblnratio)
        Me.GroupBox1.Controls.Add(Me.nratio)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(16, 432)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(600, 80)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Unequal sample sizes"
        '
        'lblnratio
        '
        Me.lblnratio.Location = New System.Drawing.Point(456, 32)
        Me.lblnratio.Name = "lblnratio"
        Me.lblnratio.Size = New System.Drawing.Size(48, 23)
        Me.lblnratio.TabIndex = 14
        Me.lblnratio.Text = "n2/n1 ="
        '
        'nratio
        '
        Me.nratio.AcceptsReturn = True
        Me.nratio.AutoSize = False
        Me.nratio.BackColor = System.Drawing.SystemColors.Window
        Me.nratio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nratio.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nratio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nratio.Location = New System.Drawing.Point(504, 24)
        Me.nratio.MaxLength = 0
        Me.nratio.Name = "nratio"
        Me.nratio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nratio.Size = New System.Drawing.Size(81, 41)
        Me.nratio.TabIndex = 13
        Me.nratio.Text = "1.0"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(440, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "If unequal sample sizes are to be taken in each group, indicate the desired n2/n1" & _
        " ratio (where n1 is the sample size in group 1 and n2 is the sample size in grou" & _
        "p 2)"
        '
        'frmTwoBin
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ClientSize = New System.Drawing.Size(687, 623)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtProb2)
        Me.Controls.Add(Me.opt80)
        Me.Controls.Add(Me.opt90)
        Me.Controls.Add(Me.opt99)
        Me.Controls.Add(Me.opt95)
        Me.Controls.Add(Me.cmdBack)
        Me.Controls.Add(Me.txtWidth)
        Me.Controls.Add(Me.txtProb1)
        Me.Controls.Add(Me.fraCoef)
        Me.Controls.Add(Me.lblAns)
        Me.Controls.Add(Me.lblProb2)
        Me.Controls.Add(Me.lblaccu)
        Me.Controls.Add(Me.lblProb1)
        Me.Controls.Add(Me.lblLevel)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(12, 28)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTwoBin"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Difference between two binomials"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
