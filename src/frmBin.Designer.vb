Partial Class frmBin
#Region "Windows Form Designer generated code "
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
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
    Public WithEvents opt80 As System.Windows.Forms.RadioButton
    Public WithEvents opt90 As System.Windows.Forms.RadioButton
    Public WithEvents opt99 As System.Windows.Forms.RadioButton
    Public WithEvents opt95 As System.Windows.Forms.RadioButton
    Public WithEvents cmdBack As System.Windows.Forms.Button
    Public WithEvents txtWidth As System.Windows.Forms.TextBox
    Public WithEvents txtprob As System.Windows.Forms.TextBox
    Public WithEvents fraCoef As System.Windows.Forms.GroupBox
    Public WithEvents lblAns As System.Windows.Forms.Label
    Public WithEvents lblaccu As System.Windows.Forms.Label
    Public WithEvents lblProb As System.Windows.Forms.Label
    Public WithEvents lblLevel As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmBin))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.ToolTip1.Active = True
        Me.opt80 = New System.Windows.Forms.RadioButton
        Me.opt90 = New System.Windows.Forms.RadioButton
        Me.opt99 = New System.Windows.Forms.RadioButton
        Me.opt95 = New System.Windows.Forms.RadioButton
        Me.cmdBack = New System.Windows.Forms.Button
        Me.txtWidth = New System.Windows.Forms.TextBox
        Me.txtprob = New System.Windows.Forms.TextBox
        Me.fraCoef = New System.Windows.Forms.GroupBox
        Me.lblAns = New System.Windows.Forms.Label
        Me.lblaccu = New System.Windows.Forms.Label
        Me.lblProb = New System.Windows.Forms.Label
        Me.lblLevel = New System.Windows.Forms.Label
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Text = "Single Binomial"
        Me.ClientSize = New System.Drawing.Size(687, 459)
        Me.Location = New System.Drawing.Point(9, 28)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Visible = False
        Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "frmBin"
        opt80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.opt80.Text = "80%"
        Me.opt80.Size = New System.Drawing.Size(81, 33)
        Me.opt80.Location = New System.Drawing.Point(280, 112)
        Me.opt80.TabIndex = 10
        Me.opt80.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt80.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.opt80.BackColor = System.Drawing.SystemColors.Control
        Me.opt80.CausesValidation = True
        Me.opt80.Enabled = True
        Me.opt80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt80.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt80.Appearance = System.Windows.Forms.Appearance.Normal
        Me.opt80.TabStop = True
        Me.opt80.Checked = False
        Me.opt80.Visible = True
        Me.opt80.Name = "opt80"
        opt90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.opt90.Text = "90%"
        Me.opt90.Size = New System.Drawing.Size(81, 33)
        Me.opt90.Location = New System.Drawing.Point(192, 112)
        Me.opt90.TabIndex = 9
        Me.opt90.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt90.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.opt90.BackColor = System.Drawing.SystemColors.Control
        Me.opt90.CausesValidation = True
        Me.opt90.Enabled = True
        Me.opt90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt90.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt90.Appearance = System.Windows.Forms.Appearance.Normal
        Me.opt90.TabStop = True
        Me.opt90.Checked = False
        Me.opt90.Visible = True
        Me.opt90.Name = "opt90"
        opt99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.opt99.Text = "99%"
        Me.opt99.Size = New System.Drawing.Size(81, 33)
        Me.opt99.Location = New System.Drawing.Point(32, 112)
        Me.opt99.TabIndex = 8
        Me.opt99.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt99.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.opt99.BackColor = System.Drawing.SystemColors.Control
        Me.opt99.CausesValidation = True
        Me.opt99.Enabled = True
        Me.opt99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt99.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt99.Appearance = System.Windows.Forms.Appearance.Normal
        Me.opt99.TabStop = True
        Me.opt99.Checked = False
        Me.opt99.Visible = True
        Me.opt99.Name = "opt99"
        opt95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.opt95.Text = "95%"
        Me.opt95.Size = New System.Drawing.Size(81, 33)
        Me.opt95.Location = New System.Drawing.Point(112, 112)
        Me.opt95.TabIndex = 7
        Me.opt95.Checked = True
        Me.opt95.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt95.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.opt95.BackColor = System.Drawing.SystemColors.Control
        Me.opt95.CausesValidation = True
        Me.opt95.Enabled = True
        Me.opt95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt95.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt95.Appearance = System.Windows.Forms.Appearance.Normal
        Me.opt95.TabStop = True
        Me.opt95.Visible = True
        Me.opt95.Name = "opt95"
        cmdBack.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdBack.Text = "Back to Main Page"
        Me.cmdBack.Size = New System.Drawing.Size(145, 65)
        Me.cmdBack.Location = New System.Drawing.Point(24, 352)
        Me.cmdBack.TabIndex = 6
        Me.cmdBack.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBack.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBack.CausesValidation = True
        Me.cmdBack.Enabled = True
        Me.cmdBack.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBack.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBack.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBack.TabStop = True
        Me.cmdBack.Name = "cmdBack"
        txtWidth.AutoSize = False
        Me.txtWidth.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWidth.Size = New System.Drawing.Size(81, 41)
        Me.txtWidth.Location = New System.Drawing.Point(528, 192)
        Me.txtWidth.TabIndex = 5
        Me.txtWidth.Text = "0.10"
        Me.txtWidth.AcceptsReturn = True
        Me.txtWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtWidth.BackColor = System.Drawing.SystemColors.Window
        Me.txtWidth.CausesValidation = True
        Me.txtWidth.Enabled = True
        Me.txtWidth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWidth.HideSelection = True
        Me.txtWidth.ReadOnly = False
        Me.txtWidth.Maxlength = 0
        Me.txtWidth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWidth.MultiLine = False
        Me.txtWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWidth.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtWidth.TabStop = True
        Me.txtWidth.Visible = True
        Me.txtWidth.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtWidth.Name = "txtWidth"
        txtprob.AutoSize = False
        Me.txtprob.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprob.Size = New System.Drawing.Size(81, 41)
        Me.txtprob.Location = New System.Drawing.Point(528, 272)
        Me.txtprob.TabIndex = 3
        Me.txtprob.Text = "0.5"
        Me.txtprob.AcceptsReturn = True
        Me.txtprob.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtprob.BackColor = System.Drawing.SystemColors.Window
        Me.txtprob.CausesValidation = True
        Me.txtprob.Enabled = True
        Me.txtprob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtprob.HideSelection = True
        Me.txtprob.ReadOnly = False
        Me.txtprob.Maxlength = 0
        Me.txtprob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtprob.MultiLine = False
        Me.txtprob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtprob.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtprob.TabStop = True
        Me.txtprob.Visible = True
        Me.txtprob.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtprob.Name = "txtprob"
        Me.fraCoef.Text = "Select One"
        Me.fraCoef.Size = New System.Drawing.Size(361, 57)
        Me.fraCoef.Location = New System.Drawing.Point(24, 96)
        Me.fraCoef.TabIndex = 1
        Me.fraCoef.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCoef.BackColor = System.Drawing.SystemColors.Control
        Me.fraCoef.Enabled = True
        Me.fraCoef.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraCoef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCoef.Visible = True
        Me.fraCoef.Name = "fraCoef"
        Me.lblAns.Text = "The required sample size is   385"
        Me.lblAns.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAns.Size = New System.Drawing.Size(357, 56)
        Me.lblAns.Location = New System.Drawing.Point(256, 352)
        Me.lblAns.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.lblAns, "Answer will appear here")
        Me.lblAns.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAns.BackColor = System.Drawing.SystemColors.Control
        Me.lblAns.Enabled = True
        Me.lblAns.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAns.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAns.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAns.UseMnemonic = True
        Me.lblAns.Visible = True
        Me.lblAns.AutoSize = False
        Me.lblAns.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAns.Name = "lblAns"
        Me.lblaccu.Text = "What would you like the TOTAL WIDTH of your CI to be?"
        Me.lblaccu.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblaccu.Size = New System.Drawing.Size(489, 41)
        Me.lblaccu.Location = New System.Drawing.Point(16, 192)
        Me.lblaccu.TabIndex = 4
        Me.lblaccu.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblaccu.BackColor = System.Drawing.SystemColors.Control
        Me.lblaccu.Enabled = True
        Me.lblaccu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblaccu.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblaccu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblaccu.UseMnemonic = True
        Me.lblaccu.Visible = True
        Me.lblaccu.AutoSize = False
        Me.lblaccu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblaccu.Name = "lblaccu"
        Me.lblProb.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lblProb.Text = "What is your predicted probability of success?"
        Me.lblProb.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProb.Size = New System.Drawing.Size(401, 41)
        Me.lblProb.Location = New System.Drawing.Point(16, 272)
        Me.lblProb.TabIndex = 2
        Me.lblProb.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblProb.Enabled = True
        Me.lblProb.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblProb.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProb.UseMnemonic = True
        Me.lblProb.Visible = True
        Me.lblProb.AutoSize = False
        Me.lblProb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblProb.Name = "lblProb"
        Me.lblLevel.Text = "Select the desired confidence level:"
        Me.lblLevel.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel.Size = New System.Drawing.Size(337, 33)
        Me.lblLevel.Location = New System.Drawing.Point(24, 32)
        Me.lblLevel.TabIndex = 0
        Me.lblLevel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblLevel.BackColor = System.Drawing.SystemColors.Control
        Me.lblLevel.Enabled = True
        Me.lblLevel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLevel.UseMnemonic = True
        Me.lblLevel.Visible = True
        Me.lblLevel.AutoSize = False
        Me.lblLevel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblLevel.Name = "lblLevel"
        Me.Controls.Add(opt80)
        Me.Controls.Add(opt90)
        Me.Controls.Add(opt99)
        Me.Controls.Add(opt95)
        Me.Controls.Add(cmdBack)
        Me.Controls.Add(txtWidth)
        Me.Controls.Add(txtprob)
        Me.Controls.Add(fraCoef)
        Me.Controls.Add(lblAns)
        Me.Controls.Add(lblaccu)
        Me.Controls.Add(lblProb)
        Me.Controls.Add(lblLevel)
    End Sub
#End Region
End Class
