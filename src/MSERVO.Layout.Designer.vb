Option Strict Off
Option Explicit On
Partial Class MSERVO
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MSERVO))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.UDTEST = New System.Windows.Forms.Button
		Me.Z_ext = New System.Windows.Forms.CheckBox
		Me.Z_oe = New System.Windows.Forms.CheckBox
		Me.Y_ext = New System.Windows.Forms.CheckBox
		Me.Y_oe = New System.Windows.Forms.CheckBox
		Me.X_ext = New System.Windows.Forms.CheckBox
		Me.X_oe = New System.Windows.Forms.CheckBox
		Me.PresetPosition = New System.Windows.Forms.Button
		Me.DecStop = New System.Windows.Forms.Button
		Me.Csp = New System.Windows.Forms.Button
		Me.BackHome01 = New System.Windows.Forms.Button
		Me.Uparameter = New System.Windows.Forms.Button
		Me.ZP = New System.Windows.Forms.TextBox
		Me.ZC = New System.Windows.Forms.TextBox
		Me.ZencMode = New System.Windows.Forms.TextBox
		Me.ZddaMode = New System.Windows.Forms.TextBox
		Me.YP = New System.Windows.Forms.TextBox
		Me.YC = New System.Windows.Forms.TextBox
		Me.YencMode = New System.Windows.Forms.TextBox
		Me.YddaMode = New System.Windows.Forms.TextBox
		Me.XP = New System.Windows.Forms.TextBox
		Me.XC = New System.Windows.Forms.TextBox
		Me.XencMode = New System.Windows.Forms.TextBox
		Me.XddaMode = New System.Windows.Forms.TextBox
		Me.pZson = New System.Windows.Forms.ComboBox
		Me.pZdir = New System.Windows.Forms.ComboBox
		Me.pZmode = New System.Windows.Forms.ComboBox
		Me.pYson = New System.Windows.Forms.ComboBox
		Me.pYdir = New System.Windows.Forms.ComboBox
		Me.pYmode = New System.Windows.Forms.ComboBox
		Me.pXson = New System.Windows.Forms.ComboBox
		Me.pXdir = New System.Windows.Forms.ComboBox
		Me.pXmode = New System.Windows.Forms.ComboBox
		Me.Timer1 = New System.Windows.Forms.Timer(components)
		Me.pArcSpd = New System.Windows.Forms.TextBox
		Me.pSearchSpd = New System.Windows.Forms.TextBox
		Me.pHomeSpd = New System.Windows.Forms.TextBox
		Me.pHSP = New System.Windows.Forms.TextBox
		Me.pLSP = New System.Windows.Forms.TextBox
		Me.pAD = New System.Windows.Forms.TextBox
		Me.pDDA = New System.Windows.Forms.TextBox
		Me.pAddress = New System.Windows.Forms.TextBox
		Me.INTP_Xyz = New System.Windows.Forms.Button
		Me.Do1 = New System.Windows.Forms.Button
		Me.IntpArc = New System.Windows.Forms.Button
		Me.IntpCircle = New System.Windows.Forms.Button
		Me.IntpLine = New System.Windows.Forms.Button
		Me.IntpPulse = New System.Windows.Forms.Button
		Me.PulseMove = New System.Windows.Forms.Button
		Me.BackHome = New System.Windows.Forms.Button
		Me.ResetSystem = New System.Windows.Forms.Button
		Me.StopAll = New System.Windows.Forms.Button
		Me.StopAxis = New System.Windows.Forms.Button
		Me._Label7_20 = New System.Windows.Forms.Label
		Me._Label7_19 = New System.Windows.Forms.Label
		Me._Label7_18 = New System.Windows.Forms.Label
		Me._Label7_17 = New System.Windows.Forms.Label
		Me._Label7_16 = New System.Windows.Forms.Label
		Me._Label7_15 = New System.Windows.Forms.Label
		Me._Label7_14 = New System.Windows.Forms.Label
		Me._Label7_13 = New System.Windows.Forms.Label
		Me._Label7_12 = New System.Windows.Forms.Label
		Me._Label7_11 = New System.Windows.Forms.Label
		Me._Label7_7 = New System.Windows.Forms.Label
		Me._Label7_6 = New System.Windows.Forms.Label
		Me._Label7_5 = New System.Windows.Forms.Label
		Me._Label7_4 = New System.Windows.Forms.Label
		Me._Label7_3 = New System.Windows.Forms.Label
		Me._Label7_2 = New System.Windows.Forms.Label
		Me._Label7_1 = New System.Windows.Forms.Label
		Me._Label7_0 = New System.Windows.Forms.Label
		Me._op1_7 = New System.Windows.Forms.Label
		Me._b1_6 = New System.Windows.Forms.Label
		Me._Label5_7 = New System.Windows.Forms.Label
		Me.Exist = New System.Windows.Forms.Label
		Me._Label5_6 = New System.Windows.Forms.Label
		Me._c1_6 = New System.Windows.Forms.Label
		Me._Label5_5 = New System.Windows.Forms.Label
		Me._c1_5 = New System.Windows.Forms.Label
		Me._Label5_4 = New System.Windows.Forms.Label
		Me._c1_4 = New System.Windows.Forms.Label
		Me._Label5_3 = New System.Windows.Forms.Label
		Me._c1_3 = New System.Windows.Forms.Label
		Me._Label5_2 = New System.Windows.Forms.Label
		Me._c1_2 = New System.Windows.Forms.Label
		Me._Label5_1 = New System.Windows.Forms.Label
		Me._Label4_5 = New System.Windows.Forms.Label
		Me._b1_5 = New System.Windows.Forms.Label
		Me._Label4_4 = New System.Windows.Forms.Label
		Me._b1_4 = New System.Windows.Forms.Label
		Me._Label4_3 = New System.Windows.Forms.Label
		Me._b1_3 = New System.Windows.Forms.Label
		Me._Label4_2 = New System.Windows.Forms.Label
		Me._b1_2 = New System.Windows.Forms.Label
		Me._Label4_1 = New System.Windows.Forms.Label
		Me._b1_1 = New System.Windows.Forms.Label
		Me._Label3_7 = New System.Windows.Forms.Label
		Me._a1_7 = New System.Windows.Forms.Label
		Me._Label3_6 = New System.Windows.Forms.Label
		Me._a1_6 = New System.Windows.Forms.Label
		Me._Label3_5 = New System.Windows.Forms.Label
		Me._a1_5 = New System.Windows.Forms.Label
		Me._Label3_4 = New System.Windows.Forms.Label
		Me._a1_4 = New System.Windows.Forms.Label
		Me._Label3_3 = New System.Windows.Forms.Label
		Me._a1_3 = New System.Windows.Forms.Label
		Me._Label3_2 = New System.Windows.Forms.Label
		Me._a1_2 = New System.Windows.Forms.Label
		Me._Label3_1 = New System.Windows.Forms.Label
		Me._a1_1 = New System.Windows.Forms.Label
		Me._Label2_6 = New System.Windows.Forms.Label
		Me._op1_6 = New System.Windows.Forms.Label
		Me._Label2_5 = New System.Windows.Forms.Label
		Me._op1_5 = New System.Windows.Forms.Label
		Me._Label2_4 = New System.Windows.Forms.Label
		Me._op1_4 = New System.Windows.Forms.Label
		Me._Label2_3 = New System.Windows.Forms.Label
		Me._op1_3 = New System.Windows.Forms.Label
		Me._Label2_2 = New System.Windows.Forms.Label
		Me._op1_2 = New System.Windows.Forms.Label
		Me._Label2_1 = New System.Windows.Forms.Label
		Me._op1_1 = New System.Windows.Forms.Label
		Me._Label1_7 = New System.Windows.Forms.Label
		Me._ip1_7 = New System.Windows.Forms.Label
		Me._Label1_6 = New System.Windows.Forms.Label
		Me._ip1_6 = New System.Windows.Forms.Label
		Me._Label1_5 = New System.Windows.Forms.Label
		Me._ip1_5 = New System.Windows.Forms.Label
		Me._Label1_4 = New System.Windows.Forms.Label
		Me._ip1_4 = New System.Windows.Forms.Label
		Me._Label1_3 = New System.Windows.Forms.Label
		Me._ip1_3 = New System.Windows.Forms.Label
		Me._Label1_2 = New System.Windows.Forms.Label
		Me._ip1_2 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._ip1_1 = New System.Windows.Forms.Label
		Me._c1_7 = New System.Windows.Forms.Label
		Me._Label4_0 = New System.Windows.Forms.Label
		Me._Label3_0 = New System.Windows.Forms.Label
		Me._a1_8 = New System.Windows.Forms.Label
		Me._Label2_0 = New System.Windows.Forms.Label
		Me._Label1_0 = New System.Windows.Forms.Label
		Me._ip1_8 = New System.Windows.Forms.Label
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.a1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.b1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.c1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.ip1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.op1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.a1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.b1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.c1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ip1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.op1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.BackColor = System.Drawing.Color.FromArgb(0, 192, 192)
		Me.Text = "MSTEP3 Testing Program"
		Me.ClientSize = New System.Drawing.Size(580, 427)
		Me.Location = New System.Drawing.Point(52, 111)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.MaximizeBox = True
		Me.MinimizeBox = True
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = True
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "MSERVO"
		UDTEST.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		UDTEST.Text = "User define testing"
		UDTEST.Size = New System.Drawing.Size(161, 20)
		UDTEST.Location = New System.Drawing.Point(408, 140)
		UDTEST.TabIndex = 105
		UDTEST.BackColor = System.Drawing.SystemColors.Control
		UDTEST.CausesValidation = True
		UDTEST.Enabled = True
		UDTEST.ForeColor = System.Drawing.SystemColors.ControlText
		UDTEST.Cursor = System.Windows.Forms.Cursors.Default
		UDTEST.RightToLeft = System.Windows.Forms.RightToLeft.No
		UDTEST.TabStop = True
		UDTEST.Name = "UDTEST"
		Z_ext.Text = "EXT"
		Z_ext.Size = New System.Drawing.Size(41, 17)
		Z_ext.Location = New System.Drawing.Point(512, 328)
		Z_ext.TabIndex = 104
		Z_ext.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Z_ext.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Z_ext.BackColor = System.Drawing.SystemColors.Control
		Z_ext.CausesValidation = True
		Z_ext.Enabled = True
		Z_ext.ForeColor = System.Drawing.SystemColors.ControlText
		Z_ext.Cursor = System.Windows.Forms.Cursors.Default
		Z_ext.RightToLeft = System.Windows.Forms.RightToLeft.No
		Z_ext.Appearance = System.Windows.Forms.Appearance.Normal
		Z_ext.TabStop = True
		Z_ext.CheckState = System.Windows.Forms.CheckState.Unchecked
		Z_ext.Visible = True
		Z_ext.Name = "Z_ext"
		Z_oe.Text = "OE"
		Z_oe.Size = New System.Drawing.Size(41, 17)
		Z_oe.Location = New System.Drawing.Point(472, 328)
		Z_oe.TabIndex = 103
		Z_oe.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Z_oe.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Z_oe.BackColor = System.Drawing.SystemColors.Control
		Z_oe.CausesValidation = True
		Z_oe.Enabled = True
		Z_oe.ForeColor = System.Drawing.SystemColors.ControlText
		Z_oe.Cursor = System.Windows.Forms.Cursors.Default
		Z_oe.RightToLeft = System.Windows.Forms.RightToLeft.No
		Z_oe.Appearance = System.Windows.Forms.Appearance.Normal
		Z_oe.TabStop = True
		Z_oe.CheckState = System.Windows.Forms.CheckState.Unchecked
		Z_oe.Visible = True
		Z_oe.Name = "Z_oe"
		Y_ext.Text = "EXT"
		Y_ext.Size = New System.Drawing.Size(41, 17)
		Y_ext.Location = New System.Drawing.Point(408, 328)
		Y_ext.TabIndex = 102
		Y_ext.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Y_ext.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Y_ext.BackColor = System.Drawing.SystemColors.Control
		Y_ext.CausesValidation = True
		Y_ext.Enabled = True
		Y_ext.ForeColor = System.Drawing.SystemColors.ControlText
		Y_ext.Cursor = System.Windows.Forms.Cursors.Default
		Y_ext.RightToLeft = System.Windows.Forms.RightToLeft.No
		Y_ext.Appearance = System.Windows.Forms.Appearance.Normal
		Y_ext.TabStop = True
		Y_ext.CheckState = System.Windows.Forms.CheckState.Unchecked
		Y_ext.Visible = True
		Y_ext.Name = "Y_ext"
		Y_oe.Text = "OE"
		Y_oe.Size = New System.Drawing.Size(41, 17)
		Y_oe.Location = New System.Drawing.Point(368, 328)
		Y_oe.TabIndex = 101
		Y_oe.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Y_oe.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Y_oe.BackColor = System.Drawing.SystemColors.Control
		Y_oe.CausesValidation = True
		Y_oe.Enabled = True
		Y_oe.ForeColor = System.Drawing.SystemColors.ControlText
		Y_oe.Cursor = System.Windows.Forms.Cursors.Default
		Y_oe.RightToLeft = System.Windows.Forms.RightToLeft.No
		Y_oe.Appearance = System.Windows.Forms.Appearance.Normal
		Y_oe.TabStop = True
		Y_oe.CheckState = System.Windows.Forms.CheckState.Unchecked
		Y_oe.Visible = True
		Y_oe.Name = "Y_oe"
		X_ext.Text = "EXT"
		X_ext.Size = New System.Drawing.Size(41, 17)
		X_ext.Location = New System.Drawing.Point(304, 328)
		X_ext.TabIndex = 100
		X_ext.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		X_ext.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		X_ext.BackColor = System.Drawing.SystemColors.Control
		X_ext.CausesValidation = True
		X_ext.Enabled = True
		X_ext.ForeColor = System.Drawing.SystemColors.ControlText
		X_ext.Cursor = System.Windows.Forms.Cursors.Default
		X_ext.RightToLeft = System.Windows.Forms.RightToLeft.No
		X_ext.Appearance = System.Windows.Forms.Appearance.Normal
		X_ext.TabStop = True
		X_ext.CheckState = System.Windows.Forms.CheckState.Unchecked
		X_ext.Visible = True
		X_ext.Name = "X_ext"
		X_oe.Text = "OE"
		X_oe.Size = New System.Drawing.Size(41, 17)
		X_oe.Location = New System.Drawing.Point(264, 328)
		X_oe.TabIndex = 99
		X_oe.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		X_oe.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		X_oe.BackColor = System.Drawing.SystemColors.Control
		X_oe.CausesValidation = True
		X_oe.Enabled = True
		X_oe.ForeColor = System.Drawing.SystemColors.ControlText
		X_oe.Cursor = System.Windows.Forms.Cursors.Default
		X_oe.RightToLeft = System.Windows.Forms.RightToLeft.No
		X_oe.Appearance = System.Windows.Forms.Appearance.Normal
		X_oe.TabStop = True
		X_oe.CheckState = System.Windows.Forms.CheckState.Unchecked
		X_oe.Visible = True
		X_oe.Name = "X_oe"
		PresetPosition.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		PresetPosition.Text = "MSTEP3_PRESET_POSITION"
		PresetPosition.Size = New System.Drawing.Size(161, 20)
		PresetPosition.Location = New System.Drawing.Point(408, 0)
		PresetPosition.TabIndex = 98
		PresetPosition.BackColor = System.Drawing.SystemColors.Control
		PresetPosition.CausesValidation = True
		PresetPosition.Enabled = True
		PresetPosition.ForeColor = System.Drawing.SystemColors.ControlText
		PresetPosition.Cursor = System.Windows.Forms.Cursors.Default
		PresetPosition.RightToLeft = System.Windows.Forms.RightToLeft.No
		PresetPosition.TabStop = True
		PresetPosition.Name = "PresetPosition"
		DecStop.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		DecStop.Text = "MSTEP3_DEC_STOP"
		DecStop.Size = New System.Drawing.Size(161, 20)
		DecStop.Location = New System.Drawing.Point(240, 140)
		DecStop.TabIndex = 97
		DecStop.BackColor = System.Drawing.SystemColors.Control
		DecStop.CausesValidation = True
		DecStop.Enabled = True
		DecStop.ForeColor = System.Drawing.SystemColors.ControlText
		DecStop.Cursor = System.Windows.Forms.Cursors.Default
		DecStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		DecStop.TabStop = True
		DecStop.Name = "DecStop"
		Csp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Csp.Text = "MSTEP3_CONSTANT_SEEP"
		Csp.Size = New System.Drawing.Size(161, 20)
		Csp.Location = New System.Drawing.Point(240, 120)
		Csp.TabIndex = 96
		Csp.BackColor = System.Drawing.SystemColors.Control
		Csp.CausesValidation = True
		Csp.Enabled = True
		Csp.ForeColor = System.Drawing.SystemColors.ControlText
		Csp.Cursor = System.Windows.Forms.Cursors.Default
		Csp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Csp.TabStop = True
		Csp.Name = "Csp"
		BackHome01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		BackHome01.Text = "MSTEP3_BACK_HOME01"
		BackHome01.Size = New System.Drawing.Size(161, 20)
		BackHome01.Location = New System.Drawing.Point(240, 80)
		BackHome01.TabIndex = 95
		BackHome01.BackColor = System.Drawing.SystemColors.Control
		BackHome01.CausesValidation = True
		BackHome01.Enabled = True
		BackHome01.ForeColor = System.Drawing.SystemColors.ControlText
		BackHome01.Cursor = System.Windows.Forms.Cursors.Default
		BackHome01.RightToLeft = System.Windows.Forms.RightToLeft.No
		BackHome01.TabStop = True
		BackHome01.Name = "BackHome01"
		Uparameter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Uparameter.Text = "Update Servo Parameters"
		Uparameter.Size = New System.Drawing.Size(305, 25)
		Uparameter.Location = New System.Drawing.Point(264, 272)
		Uparameter.TabIndex = 94
		Uparameter.BackColor = System.Drawing.SystemColors.Control
		Uparameter.CausesValidation = True
		Uparameter.Enabled = True
		Uparameter.ForeColor = System.Drawing.SystemColors.ControlText
		Uparameter.Cursor = System.Windows.Forms.Cursors.Default
		Uparameter.RightToLeft = System.Windows.Forms.RightToLeft.No
		Uparameter.TabStop = True
		Uparameter.Name = "Uparameter"
		ZP.AutoSize = False
		ZP.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		ZP.Size = New System.Drawing.Size(81, 20)
		ZP.Location = New System.Drawing.Point(472, 400)
		ZP.TabIndex = 90
		ZP.Text = "Text1"
		ZP.AcceptsReturn = True
		ZP.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		ZP.CausesValidation = True
		ZP.Enabled = True
		ZP.ForeColor = System.Drawing.SystemColors.WindowText
		ZP.HideSelection = True
		ZP.ReadOnly = False
		ZP.Maxlength = 0
		ZP.Cursor = System.Windows.Forms.Cursors.IBeam
		ZP.MultiLine = False
		ZP.RightToLeft = System.Windows.Forms.RightToLeft.No
		ZP.ScrollBars = System.Windows.Forms.ScrollBars.None
		ZP.TabStop = True
		ZP.Visible = True
		ZP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		ZP.Name = "ZP"
		ZC.AutoSize = False
		ZC.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		ZC.Size = New System.Drawing.Size(81, 20)
		ZC.Location = New System.Drawing.Point(472, 376)
		ZC.TabIndex = 89
		ZC.Text = "Text1"
		ZC.AcceptsReturn = True
		ZC.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		ZC.CausesValidation = True
		ZC.Enabled = True
		ZC.ForeColor = System.Drawing.SystemColors.WindowText
		ZC.HideSelection = True
		ZC.ReadOnly = False
		ZC.Maxlength = 0
		ZC.Cursor = System.Windows.Forms.Cursors.IBeam
		ZC.MultiLine = False
		ZC.RightToLeft = System.Windows.Forms.RightToLeft.No
		ZC.ScrollBars = System.Windows.Forms.ScrollBars.None
		ZC.TabStop = True
		ZC.Visible = True
		ZC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		ZC.Name = "ZC"
		ZencMode.AutoSize = False
		ZencMode.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		ZencMode.Size = New System.Drawing.Size(81, 20)
		ZencMode.Location = New System.Drawing.Point(472, 352)
		ZencMode.TabIndex = 88
		ZencMode.Text = "Text1"
		ZencMode.AcceptsReturn = True
		ZencMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		ZencMode.CausesValidation = True
		ZencMode.Enabled = True
		ZencMode.ForeColor = System.Drawing.SystemColors.WindowText
		ZencMode.HideSelection = True
		ZencMode.ReadOnly = False
		ZencMode.Maxlength = 0
		ZencMode.Cursor = System.Windows.Forms.Cursors.IBeam
		ZencMode.MultiLine = False
		ZencMode.RightToLeft = System.Windows.Forms.RightToLeft.No
		ZencMode.ScrollBars = System.Windows.Forms.ScrollBars.None
		ZencMode.TabStop = True
		ZencMode.Visible = True
		ZencMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		ZencMode.Name = "ZencMode"
		ZddaMode.AutoSize = False
		ZddaMode.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		ZddaMode.Size = New System.Drawing.Size(81, 20)
		ZddaMode.Location = New System.Drawing.Point(472, 312)
		ZddaMode.TabIndex = 87
		ZddaMode.Text = "Text1"
		ZddaMode.AcceptsReturn = True
		ZddaMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		ZddaMode.CausesValidation = True
		ZddaMode.Enabled = True
		ZddaMode.ForeColor = System.Drawing.SystemColors.WindowText
		ZddaMode.HideSelection = True
		ZddaMode.ReadOnly = False
		ZddaMode.Maxlength = 0
		ZddaMode.Cursor = System.Windows.Forms.Cursors.IBeam
		ZddaMode.MultiLine = False
		ZddaMode.RightToLeft = System.Windows.Forms.RightToLeft.No
		ZddaMode.ScrollBars = System.Windows.Forms.ScrollBars.None
		ZddaMode.TabStop = True
		ZddaMode.Visible = True
		ZddaMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		ZddaMode.Name = "ZddaMode"
		YP.AutoSize = False
		YP.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		YP.Size = New System.Drawing.Size(81, 20)
		YP.Location = New System.Drawing.Point(368, 400)
		YP.TabIndex = 86
		YP.Text = "Text1"
		YP.AcceptsReturn = True
		YP.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		YP.CausesValidation = True
		YP.Enabled = True
		YP.ForeColor = System.Drawing.SystemColors.WindowText
		YP.HideSelection = True
		YP.ReadOnly = False
		YP.Maxlength = 0
		YP.Cursor = System.Windows.Forms.Cursors.IBeam
		YP.MultiLine = False
		YP.RightToLeft = System.Windows.Forms.RightToLeft.No
		YP.ScrollBars = System.Windows.Forms.ScrollBars.None
		YP.TabStop = True
		YP.Visible = True
		YP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		YP.Name = "YP"
		YC.AutoSize = False
		YC.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		YC.Size = New System.Drawing.Size(81, 20)
		YC.Location = New System.Drawing.Point(368, 376)
		YC.TabIndex = 85
		YC.Text = "Text1"
		YC.AcceptsReturn = True
		YC.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		YC.CausesValidation = True
		YC.Enabled = True
		YC.ForeColor = System.Drawing.SystemColors.WindowText
		YC.HideSelection = True
		YC.ReadOnly = False
		YC.Maxlength = 0
		YC.Cursor = System.Windows.Forms.Cursors.IBeam
		YC.MultiLine = False
		YC.RightToLeft = System.Windows.Forms.RightToLeft.No
		YC.ScrollBars = System.Windows.Forms.ScrollBars.None
		YC.TabStop = True
		YC.Visible = True
		YC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		YC.Name = "YC"
		YencMode.AutoSize = False
		YencMode.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		YencMode.Size = New System.Drawing.Size(81, 20)
		YencMode.Location = New System.Drawing.Point(368, 352)
		YencMode.TabIndex = 84
		YencMode.Text = "Text1"
		YencMode.AcceptsReturn = True
		YencMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		YencMode.CausesValidation = True
		YencMode.Enabled = True
		YencMode.ForeColor = System.Drawing.SystemColors.WindowText
		YencMode.HideSelection = True
		YencMode.ReadOnly = False
		YencMode.Maxlength = 0
		YencMode.Cursor = System.Windows.Forms.Cursors.IBeam
		YencMode.MultiLine = False
		YencMode.RightToLeft = System.Windows.Forms.RightToLeft.No
		YencMode.ScrollBars = System.Windows.Forms.ScrollBars.None
		YencMode.TabStop = True
		YencMode.Visible = True
		YencMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		YencMode.Name = "YencMode"
		YddaMode.AutoSize = False
		YddaMode.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		YddaMode.Size = New System.Drawing.Size(81, 20)
		YddaMode.Location = New System.Drawing.Point(368, 312)
		YddaMode.TabIndex = 83
		YddaMode.Text = "Text1"
		YddaMode.AcceptsReturn = True
		YddaMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		YddaMode.CausesValidation = True
		YddaMode.Enabled = True
		YddaMode.ForeColor = System.Drawing.SystemColors.WindowText
		YddaMode.HideSelection = True
		YddaMode.ReadOnly = False
		YddaMode.Maxlength = 0
		YddaMode.Cursor = System.Windows.Forms.Cursors.IBeam
		YddaMode.MultiLine = False
		YddaMode.RightToLeft = System.Windows.Forms.RightToLeft.No
		YddaMode.ScrollBars = System.Windows.Forms.ScrollBars.None
		YddaMode.TabStop = True
		YddaMode.Visible = True
		YddaMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		YddaMode.Name = "YddaMode"
		XP.AutoSize = False
		XP.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		XP.Size = New System.Drawing.Size(81, 20)
		XP.Location = New System.Drawing.Point(264, 400)
		XP.TabIndex = 82
		XP.Text = "Text1"
		XP.AcceptsReturn = True
		XP.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		XP.CausesValidation = True
		XP.Enabled = True
		XP.ForeColor = System.Drawing.SystemColors.WindowText
		XP.HideSelection = True
		XP.ReadOnly = False
		XP.Maxlength = 0
		XP.Cursor = System.Windows.Forms.Cursors.IBeam
		XP.MultiLine = False
		XP.RightToLeft = System.Windows.Forms.RightToLeft.No
		XP.ScrollBars = System.Windows.Forms.ScrollBars.None
		XP.TabStop = True
		XP.Visible = True
		XP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		XP.Name = "XP"
		XC.AutoSize = False
		XC.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		XC.Size = New System.Drawing.Size(81, 20)
		XC.Location = New System.Drawing.Point(264, 376)
		XC.TabIndex = 81
		XC.Text = "Text1"
		XC.AcceptsReturn = True
		XC.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		XC.CausesValidation = True
		XC.Enabled = True
		XC.ForeColor = System.Drawing.SystemColors.WindowText
		XC.HideSelection = True
		XC.ReadOnly = False
		XC.Maxlength = 0
		XC.Cursor = System.Windows.Forms.Cursors.IBeam
		XC.MultiLine = False
		XC.RightToLeft = System.Windows.Forms.RightToLeft.No
		XC.ScrollBars = System.Windows.Forms.ScrollBars.None
		XC.TabStop = True
		XC.Visible = True
		XC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		XC.Name = "XC"
		XencMode.AutoSize = False
		XencMode.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		XencMode.Size = New System.Drawing.Size(81, 20)
		XencMode.Location = New System.Drawing.Point(264, 352)
		XencMode.TabIndex = 80
		XencMode.Text = "Text1"
		XencMode.AcceptsReturn = True
		XencMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		XencMode.CausesValidation = True
		XencMode.Enabled = True
		XencMode.ForeColor = System.Drawing.SystemColors.WindowText
		XencMode.HideSelection = True
		XencMode.ReadOnly = False
		XencMode.Maxlength = 0
		XencMode.Cursor = System.Windows.Forms.Cursors.IBeam
		XencMode.MultiLine = False
		XencMode.RightToLeft = System.Windows.Forms.RightToLeft.No
		XencMode.ScrollBars = System.Windows.Forms.ScrollBars.None
		XencMode.TabStop = True
		XencMode.Visible = True
		XencMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		XencMode.Name = "XencMode"
		XddaMode.AutoSize = False
		XddaMode.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		XddaMode.Size = New System.Drawing.Size(81, 20)
		XddaMode.Location = New System.Drawing.Point(264, 312)
		XddaMode.TabIndex = 79
		XddaMode.Text = "Text1"
		XddaMode.AcceptsReturn = True
		XddaMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		XddaMode.CausesValidation = True
		XddaMode.Enabled = True
		XddaMode.ForeColor = System.Drawing.SystemColors.WindowText
		XddaMode.HideSelection = True
		XddaMode.ReadOnly = False
		XddaMode.Maxlength = 0
		XddaMode.Cursor = System.Windows.Forms.Cursors.IBeam
		XddaMode.MultiLine = False
		XddaMode.RightToLeft = System.Windows.Forms.RightToLeft.No
		XddaMode.ScrollBars = System.Windows.Forms.ScrollBars.None
		XddaMode.TabStop = True
		XddaMode.Visible = True
		XddaMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		XddaMode.Name = "XddaMode"
		pZson.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		pZson.Size = New System.Drawing.Size(97, 20)
		pZson.Location = New System.Drawing.Point(472, 248)
		pZson.Items.AddRange(New Object(){"OFF", "ON"})
		pZson.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		pZson.TabIndex = 78
		pZson.CausesValidation = True
		pZson.Enabled = True
		pZson.ForeColor = System.Drawing.SystemColors.WindowText
		pZson.IntegralHeight = True
		pZson.Cursor = System.Windows.Forms.Cursors.Default
		pZson.RightToLeft = System.Windows.Forms.RightToLeft.No
		pZson.Sorted = False
		pZson.TabStop = True
		pZson.Visible = True
		pZson.Name = "pZson"
		pZdir.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		pZdir.Size = New System.Drawing.Size(97, 20)
		pZdir.Location = New System.Drawing.Point(472, 224)
		pZdir.Items.AddRange(New Object(){"NORMAL_DIR", "REVERSE_DIR"})
		pZdir.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		pZdir.TabIndex = 77
		pZdir.CausesValidation = True
		pZdir.Enabled = True
		pZdir.ForeColor = System.Drawing.SystemColors.WindowText
		pZdir.IntegralHeight = True
		pZdir.Cursor = System.Windows.Forms.Cursors.Default
		pZdir.RightToLeft = System.Windows.Forms.RightToLeft.No
		pZdir.Sorted = False
		pZdir.TabStop = True
		pZdir.Visible = True
		pZdir.Name = "pZdir"
		pZmode.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		pZmode.Size = New System.Drawing.Size(97, 20)
		pZmode.Location = New System.Drawing.Point(472, 200)
		pZmode.Items.AddRange(New Object(){"SIMU", "REAL CW/CCW", "REAL DIR/PULSE", "QC     CW/CCW", "QC     DIR/PULSE"})
		pZmode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		pZmode.TabIndex = 76
		pZmode.CausesValidation = True
		pZmode.Enabled = True
		pZmode.ForeColor = System.Drawing.SystemColors.WindowText
		pZmode.IntegralHeight = True
		pZmode.Cursor = System.Windows.Forms.Cursors.Default
		pZmode.RightToLeft = System.Windows.Forms.RightToLeft.No
		pZmode.Sorted = False
		pZmode.TabStop = True
		pZmode.Visible = True
		pZmode.Name = "pZmode"
		pYson.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		pYson.Size = New System.Drawing.Size(97, 20)
		pYson.Location = New System.Drawing.Point(368, 248)
		pYson.Items.AddRange(New Object(){"OFF", "ON"})
		pYson.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		pYson.TabIndex = 75
		pYson.CausesValidation = True
		pYson.Enabled = True
		pYson.ForeColor = System.Drawing.SystemColors.WindowText
		pYson.IntegralHeight = True
		pYson.Cursor = System.Windows.Forms.Cursors.Default
		pYson.RightToLeft = System.Windows.Forms.RightToLeft.No
		pYson.Sorted = False
		pYson.TabStop = True
		pYson.Visible = True
		pYson.Name = "pYson"
		pYdir.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		pYdir.Size = New System.Drawing.Size(97, 20)
		pYdir.Location = New System.Drawing.Point(368, 224)
		pYdir.Items.AddRange(New Object(){"NORMAL_DIR", "REVERSE_DIR"})
		pYdir.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		pYdir.TabIndex = 74
		pYdir.CausesValidation = True
		pYdir.Enabled = True
		pYdir.ForeColor = System.Drawing.SystemColors.WindowText
		pYdir.IntegralHeight = True
		pYdir.Cursor = System.Windows.Forms.Cursors.Default
		pYdir.RightToLeft = System.Windows.Forms.RightToLeft.No
		pYdir.Sorted = False
		pYdir.TabStop = True
		pYdir.Visible = True
		pYdir.Name = "pYdir"
		pYmode.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		pYmode.Size = New System.Drawing.Size(97, 20)
		pYmode.Location = New System.Drawing.Point(368, 200)
		pYmode.Items.AddRange(New Object(){"SIMU", "REAL CW/CCW", "REAL DIR/PULSE", "QC     CW/CCW", "QC     DIR/PULSE"})
		pYmode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		pYmode.TabIndex = 73
		pYmode.CausesValidation = True
		pYmode.Enabled = True
		pYmode.ForeColor = System.Drawing.SystemColors.WindowText
		pYmode.IntegralHeight = True
		pYmode.Cursor = System.Windows.Forms.Cursors.Default
		pYmode.RightToLeft = System.Windows.Forms.RightToLeft.No
		pYmode.Sorted = False
		pYmode.TabStop = True
		pYmode.Visible = True
		pYmode.Name = "pYmode"
		pXson.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		pXson.Size = New System.Drawing.Size(97, 20)
		pXson.Location = New System.Drawing.Point(264, 248)
		pXson.Items.AddRange(New Object(){"OFF", "ON"})
		pXson.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		pXson.TabIndex = 72
		pXson.CausesValidation = True
		pXson.Enabled = True
		pXson.ForeColor = System.Drawing.SystemColors.WindowText
		pXson.IntegralHeight = True
		pXson.Cursor = System.Windows.Forms.Cursors.Default
		pXson.RightToLeft = System.Windows.Forms.RightToLeft.No
		pXson.Sorted = False
		pXson.TabStop = True
		pXson.Visible = True
		pXson.Name = "pXson"
		pXdir.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		pXdir.Size = New System.Drawing.Size(97, 20)
		pXdir.Location = New System.Drawing.Point(264, 224)
		pXdir.Items.AddRange(New Object(){"NORMAL_DIR", "REVERSE_DIR"})
		pXdir.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		pXdir.TabIndex = 71
		pXdir.CausesValidation = True
		pXdir.Enabled = True
		pXdir.ForeColor = System.Drawing.SystemColors.WindowText
		pXdir.IntegralHeight = True
		pXdir.Cursor = System.Windows.Forms.Cursors.Default
		pXdir.RightToLeft = System.Windows.Forms.RightToLeft.No
		pXdir.Sorted = False
		pXdir.TabStop = True
		pXdir.Visible = True
		pXdir.Name = "pXdir"
		pXmode.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		pXmode.Size = New System.Drawing.Size(97, 20)
		pXmode.Location = New System.Drawing.Point(264, 200)
		pXmode.Items.AddRange(New Object(){"SIMU", "REAL CW/CCW", "REAL DIR/PULSE", "QC     CW/CCW", "QC     DIR/PULSE"})
		pXmode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		pXmode.TabIndex = 70
		pXmode.CausesValidation = True
		pXmode.Enabled = True
		pXmode.ForeColor = System.Drawing.SystemColors.WindowText
		pXmode.IntegralHeight = True
		pXmode.Cursor = System.Windows.Forms.Cursors.Default
		pXmode.RightToLeft = System.Windows.Forms.RightToLeft.No
		pXmode.Sorted = False
		pXmode.TabStop = True
		pXmode.Visible = True
		pXmode.Name = "pXmode"
		Timer1.Interval = 1000
		Timer1.Enabled = True
		pArcSpd.AutoSize = False
		pArcSpd.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		pArcSpd.Size = New System.Drawing.Size(73, 20)
		pArcSpd.Location = New System.Drawing.Point(88, 336)
		pArcSpd.TabIndex = 62
		pArcSpd.Text = "Text1"
		pArcSpd.AcceptsReturn = True
		pArcSpd.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		pArcSpd.CausesValidation = True
		pArcSpd.Enabled = True
		pArcSpd.ForeColor = System.Drawing.SystemColors.WindowText
		pArcSpd.HideSelection = True
		pArcSpd.ReadOnly = False
		pArcSpd.Maxlength = 0
		pArcSpd.Cursor = System.Windows.Forms.Cursors.IBeam
		pArcSpd.MultiLine = False
		pArcSpd.RightToLeft = System.Windows.Forms.RightToLeft.No
		pArcSpd.ScrollBars = System.Windows.Forms.ScrollBars.None
		pArcSpd.TabStop = True
		pArcSpd.Visible = True
		pArcSpd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		pArcSpd.Name = "pArcSpd"
		pSearchSpd.AutoSize = False
		pSearchSpd.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		pSearchSpd.Size = New System.Drawing.Size(73, 20)
		pSearchSpd.Location = New System.Drawing.Point(88, 312)
		pSearchSpd.TabIndex = 61
		pSearchSpd.Text = "Text1"
		pSearchSpd.AcceptsReturn = True
		pSearchSpd.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		pSearchSpd.CausesValidation = True
		pSearchSpd.Enabled = True
		pSearchSpd.ForeColor = System.Drawing.SystemColors.WindowText
		pSearchSpd.HideSelection = True
		pSearchSpd.ReadOnly = False
		pSearchSpd.Maxlength = 0
		pSearchSpd.Cursor = System.Windows.Forms.Cursors.IBeam
		pSearchSpd.MultiLine = False
		pSearchSpd.RightToLeft = System.Windows.Forms.RightToLeft.No
		pSearchSpd.ScrollBars = System.Windows.Forms.ScrollBars.None
		pSearchSpd.TabStop = True
		pSearchSpd.Visible = True
		pSearchSpd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		pSearchSpd.Name = "pSearchSpd"
		pHomeSpd.AutoSize = False
		pHomeSpd.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		pHomeSpd.Size = New System.Drawing.Size(73, 20)
		pHomeSpd.Location = New System.Drawing.Point(88, 288)
		pHomeSpd.TabIndex = 60
		pHomeSpd.Text = "Text1"
		pHomeSpd.AcceptsReturn = True
		pHomeSpd.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		pHomeSpd.CausesValidation = True
		pHomeSpd.Enabled = True
		pHomeSpd.ForeColor = System.Drawing.SystemColors.WindowText
		pHomeSpd.HideSelection = True
		pHomeSpd.ReadOnly = False
		pHomeSpd.Maxlength = 0
		pHomeSpd.Cursor = System.Windows.Forms.Cursors.IBeam
		pHomeSpd.MultiLine = False
		pHomeSpd.RightToLeft = System.Windows.Forms.RightToLeft.No
		pHomeSpd.ScrollBars = System.Windows.Forms.ScrollBars.None
		pHomeSpd.TabStop = True
		pHomeSpd.Visible = True
		pHomeSpd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		pHomeSpd.Name = "pHomeSpd"
		pHSP.AutoSize = False
		pHSP.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		pHSP.Size = New System.Drawing.Size(73, 20)
		pHSP.Location = New System.Drawing.Point(88, 264)
		pHSP.TabIndex = 59
		pHSP.Text = "Text1"
		pHSP.AcceptsReturn = True
		pHSP.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		pHSP.CausesValidation = True
		pHSP.Enabled = True
		pHSP.ForeColor = System.Drawing.SystemColors.WindowText
		pHSP.HideSelection = True
		pHSP.ReadOnly = False
		pHSP.Maxlength = 0
		pHSP.Cursor = System.Windows.Forms.Cursors.IBeam
		pHSP.MultiLine = False
		pHSP.RightToLeft = System.Windows.Forms.RightToLeft.No
		pHSP.ScrollBars = System.Windows.Forms.ScrollBars.None
		pHSP.TabStop = True
		pHSP.Visible = True
		pHSP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		pHSP.Name = "pHSP"
		pLSP.AutoSize = False
		pLSP.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		pLSP.Size = New System.Drawing.Size(73, 20)
		pLSP.Location = New System.Drawing.Point(88, 240)
		pLSP.TabIndex = 58
		pLSP.Text = "Text1"
		pLSP.AcceptsReturn = True
		pLSP.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		pLSP.CausesValidation = True
		pLSP.Enabled = True
		pLSP.ForeColor = System.Drawing.SystemColors.WindowText
		pLSP.HideSelection = True
		pLSP.ReadOnly = False
		pLSP.Maxlength = 0
		pLSP.Cursor = System.Windows.Forms.Cursors.IBeam
		pLSP.MultiLine = False
		pLSP.RightToLeft = System.Windows.Forms.RightToLeft.No
		pLSP.ScrollBars = System.Windows.Forms.ScrollBars.None
		pLSP.TabStop = True
		pLSP.Visible = True
		pLSP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		pLSP.Name = "pLSP"
		pAD.AutoSize = False
		pAD.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		pAD.Size = New System.Drawing.Size(73, 20)
		pAD.Location = New System.Drawing.Point(88, 216)
		pAD.TabIndex = 57
		pAD.Text = "Text1"
		pAD.AcceptsReturn = True
		pAD.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		pAD.CausesValidation = True
		pAD.Enabled = True
		pAD.ForeColor = System.Drawing.SystemColors.WindowText
		pAD.HideSelection = True
		pAD.ReadOnly = False
		pAD.Maxlength = 0
		pAD.Cursor = System.Windows.Forms.Cursors.IBeam
		pAD.MultiLine = False
		pAD.RightToLeft = System.Windows.Forms.RightToLeft.No
		pAD.ScrollBars = System.Windows.Forms.ScrollBars.None
		pAD.TabStop = True
		pAD.Visible = True
		pAD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		pAD.Name = "pAD"
		pDDA.AutoSize = False
		pDDA.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		pDDA.Size = New System.Drawing.Size(73, 20)
		pDDA.Location = New System.Drawing.Point(88, 192)
		pDDA.TabIndex = 56
		pDDA.Text = "Text1"
		pDDA.AcceptsReturn = True
		pDDA.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		pDDA.CausesValidation = True
		pDDA.Enabled = True
		pDDA.ForeColor = System.Drawing.SystemColors.WindowText
		pDDA.HideSelection = True
		pDDA.ReadOnly = False
		pDDA.Maxlength = 0
		pDDA.Cursor = System.Windows.Forms.Cursors.IBeam
		pDDA.MultiLine = False
		pDDA.RightToLeft = System.Windows.Forms.RightToLeft.No
		pDDA.ScrollBars = System.Windows.Forms.ScrollBars.None
		pDDA.TabStop = True
		pDDA.Visible = True
		pDDA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		pDDA.Name = "pDDA"
		pAddress.AutoSize = False
		pAddress.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
		pAddress.Size = New System.Drawing.Size(73, 20)
		pAddress.Location = New System.Drawing.Point(88, 168)
		pAddress.TabIndex = 55
		pAddress.Text = "Text1"
		pAddress.AcceptsReturn = True
		pAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		pAddress.CausesValidation = True
		pAddress.Enabled = True
		pAddress.ForeColor = System.Drawing.SystemColors.WindowText
		pAddress.HideSelection = True
		pAddress.ReadOnly = False
		pAddress.Maxlength = 0
		pAddress.Cursor = System.Windows.Forms.Cursors.IBeam
		pAddress.MultiLine = False
		pAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
		pAddress.ScrollBars = System.Windows.Forms.ScrollBars.None
		pAddress.TabStop = True
		pAddress.Visible = True
		pAddress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		pAddress.Name = "pAddress"
		INTP_Xyz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		INTP_Xyz.Text = "MSTEP3_INTP_Xyz02"
		INTP_Xyz.Size = New System.Drawing.Size(161, 20)
		INTP_Xyz.Location = New System.Drawing.Point(408, 120)
		INTP_Xyz.TabIndex = 46
		INTP_Xyz.BackColor = System.Drawing.SystemColors.Control
		INTP_Xyz.CausesValidation = True
		INTP_Xyz.Enabled = True
		INTP_Xyz.ForeColor = System.Drawing.SystemColors.ControlText
		INTP_Xyz.Cursor = System.Windows.Forms.Cursors.Default
		INTP_Xyz.RightToLeft = System.Windows.Forms.RightToLeft.No
		INTP_Xyz.TabStop = True
		INTP_Xyz.Name = "INTP_Xyz"
		Do1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Do1.Text = "MSTEP3_DO"
		Do1.Size = New System.Drawing.Size(161, 20)
		Do1.Location = New System.Drawing.Point(408, 100)
		Do1.TabIndex = 45
		Do1.BackColor = System.Drawing.SystemColors.Control
		Do1.CausesValidation = True
		Do1.Enabled = True
		Do1.ForeColor = System.Drawing.SystemColors.ControlText
		Do1.Cursor = System.Windows.Forms.Cursors.Default
		Do1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Do1.TabStop = True
		Do1.Name = "Do1"
		IntpArc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		IntpArc.Text = "MSTEP3_INTP_ARC02"
		IntpArc.Size = New System.Drawing.Size(161, 20)
		IntpArc.Location = New System.Drawing.Point(408, 80)
		IntpArc.TabIndex = 44
		IntpArc.BackColor = System.Drawing.SystemColors.Control
		IntpArc.CausesValidation = True
		IntpArc.Enabled = True
		IntpArc.ForeColor = System.Drawing.SystemColors.ControlText
		IntpArc.Cursor = System.Windows.Forms.Cursors.Default
		IntpArc.RightToLeft = System.Windows.Forms.RightToLeft.No
		IntpArc.TabStop = True
		IntpArc.Name = "IntpArc"
		IntpCircle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		IntpCircle.Text = "MSTEP3_INTP_CIRCLE02"
		IntpCircle.Size = New System.Drawing.Size(161, 20)
		IntpCircle.Location = New System.Drawing.Point(408, 60)
		IntpCircle.TabIndex = 43
		IntpCircle.BackColor = System.Drawing.SystemColors.Control
		IntpCircle.CausesValidation = True
		IntpCircle.Enabled = True
		IntpCircle.ForeColor = System.Drawing.SystemColors.ControlText
		IntpCircle.Cursor = System.Windows.Forms.Cursors.Default
		IntpCircle.RightToLeft = System.Windows.Forms.RightToLeft.No
		IntpCircle.TabStop = True
		IntpCircle.Name = "IntpCircle"
		IntpLine.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		IntpLine.Text = "MSTEP3_INTP_LINE02"
		IntpLine.Size = New System.Drawing.Size(161, 20)
		IntpLine.Location = New System.Drawing.Point(408, 40)
		IntpLine.TabIndex = 42
		IntpLine.BackColor = System.Drawing.SystemColors.Control
		IntpLine.CausesValidation = True
		IntpLine.Enabled = True
		IntpLine.ForeColor = System.Drawing.SystemColors.ControlText
		IntpLine.Cursor = System.Windows.Forms.Cursors.Default
		IntpLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		IntpLine.TabStop = True
		IntpLine.Name = "IntpLine"
		IntpPulse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		IntpPulse.Text = "MSTEP3_INTP_PULSE"
		IntpPulse.Size = New System.Drawing.Size(161, 20)
		IntpPulse.Location = New System.Drawing.Point(408, 20)
		IntpPulse.TabIndex = 41
		IntpPulse.BackColor = System.Drawing.SystemColors.Control
		IntpPulse.CausesValidation = True
		IntpPulse.Enabled = True
		IntpPulse.ForeColor = System.Drawing.SystemColors.ControlText
		IntpPulse.Cursor = System.Windows.Forms.Cursors.Default
		IntpPulse.RightToLeft = System.Windows.Forms.RightToLeft.No
		IntpPulse.TabStop = True
		IntpPulse.Name = "IntpPulse"
		PulseMove.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		PulseMove.Text = "MSTEP3_PULSE_MOVE"
		PulseMove.Size = New System.Drawing.Size(161, 20)
		PulseMove.Location = New System.Drawing.Point(240, 100)
		PulseMove.TabIndex = 40
		PulseMove.BackColor = System.Drawing.SystemColors.Control
		PulseMove.CausesValidation = True
		PulseMove.Enabled = True
		PulseMove.ForeColor = System.Drawing.SystemColors.ControlText
		PulseMove.Cursor = System.Windows.Forms.Cursors.Default
		PulseMove.RightToLeft = System.Windows.Forms.RightToLeft.No
		PulseMove.TabStop = True
		PulseMove.Name = "PulseMove"
		BackHome.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		BackHome.Text = "MSTEP3_BACK_HOME"
		BackHome.Size = New System.Drawing.Size(161, 20)
		BackHome.Location = New System.Drawing.Point(240, 60)
		BackHome.TabIndex = 39
		BackHome.BackColor = System.Drawing.SystemColors.Control
		BackHome.CausesValidation = True
		BackHome.Enabled = True
		BackHome.ForeColor = System.Drawing.SystemColors.ControlText
		BackHome.Cursor = System.Windows.Forms.Cursors.Default
		BackHome.RightToLeft = System.Windows.Forms.RightToLeft.No
		BackHome.TabStop = True
		BackHome.Name = "BackHome"
		ResetSystem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		ResetSystem.Text = "MSTEP3_RESET_SYSTEM"
		ResetSystem.Size = New System.Drawing.Size(161, 20)
		ResetSystem.Location = New System.Drawing.Point(240, 40)
		ResetSystem.TabIndex = 38
		ResetSystem.BackColor = System.Drawing.SystemColors.Control
		ResetSystem.CausesValidation = True
		ResetSystem.Enabled = True
		ResetSystem.ForeColor = System.Drawing.SystemColors.ControlText
		ResetSystem.Cursor = System.Windows.Forms.Cursors.Default
		ResetSystem.RightToLeft = System.Windows.Forms.RightToLeft.No
		ResetSystem.TabStop = True
		ResetSystem.Name = "ResetSystem"
		StopAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		StopAll.Text = "MSTEP3_STOP_ALL"
		StopAll.Size = New System.Drawing.Size(161, 20)
		StopAll.Location = New System.Drawing.Point(240, 20)
		StopAll.TabIndex = 37
		StopAll.BackColor = System.Drawing.SystemColors.Control
		StopAll.CausesValidation = True
		StopAll.Enabled = True
		StopAll.ForeColor = System.Drawing.SystemColors.ControlText
		StopAll.Cursor = System.Windows.Forms.Cursors.Default
		StopAll.RightToLeft = System.Windows.Forms.RightToLeft.No
		StopAll.TabStop = True
		StopAll.Name = "StopAll"
		StopAxis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		StopAxis.Text = "MSTEP3_STOP"
		StopAxis.Size = New System.Drawing.Size(161, 20)
		StopAxis.Location = New System.Drawing.Point(240, 0)
		StopAxis.TabIndex = 36
		StopAxis.BackColor = System.Drawing.SystemColors.Control
		StopAxis.CausesValidation = True
		StopAxis.Enabled = True
		StopAxis.ForeColor = System.Drawing.SystemColors.ControlText
		StopAxis.Cursor = System.Windows.Forms.Cursors.Default
		StopAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
		StopAxis.TabStop = True
		StopAxis.Name = "StopAxis"
		_Label7_20.BackColor = System.Drawing.Color.FromArgb(0, 192, 192)
		_Label7_20.Text = "Z axis"
		_Label7_20.ForeColor = System.Drawing.Color.Blue
		_Label7_20.Size = New System.Drawing.Size(57, 17)
		_Label7_20.Location = New System.Drawing.Point(496, 176)
		_Label7_20.TabIndex = 93
		_Label7_20.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label7_20.Enabled = True
		_Label7_20.Cursor = System.Windows.Forms.Cursors.Default
		_Label7_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label7_20.UseMnemonic = True
		_Label7_20.Visible = True
		_Label7_20.AutoSize = False
		_Label7_20.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label7_20.Name = "_Label7_20"
		_Label7_19.BackColor = System.Drawing.Color.FromArgb(0, 192, 192)
		_Label7_19.Text = "Y axis"
		_Label7_19.ForeColor = System.Drawing.Color.Blue
		_Label7_19.Size = New System.Drawing.Size(57, 17)
		_Label7_19.Location = New System.Drawing.Point(392, 176)
		_Label7_19.TabIndex = 92
		_Label7_19.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label7_19.Enabled = True
		_Label7_19.Cursor = System.Windows.Forms.Cursors.Default
		_Label7_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label7_19.UseMnemonic = True
		_Label7_19.Visible = True
		_Label7_19.AutoSize = False
		_Label7_19.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label7_19.Name = "_Label7_19"
		_Label7_18.BackColor = System.Drawing.Color.FromArgb(0, 192, 192)
		_Label7_18.Text = "X axis"
		_Label7_18.ForeColor = System.Drawing.Color.Blue
		_Label7_18.Size = New System.Drawing.Size(57, 17)
		_Label7_18.Location = New System.Drawing.Point(288, 176)
		_Label7_18.TabIndex = 91
		_Label7_18.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label7_18.Enabled = True
		_Label7_18.Cursor = System.Windows.Forms.Cursors.Default
		_Label7_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label7_18.UseMnemonic = True
		_Label7_18.Visible = True
		_Label7_18.AutoSize = False
		_Label7_18.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label7_18.Name = "_Label7_18"
		_Label7_17.BackColor = System.Drawing.Color.FromArgb(0, 192, 192)
		_Label7_17.Text = "Position"
		_Label7_17.ForeColor = System.Drawing.Color.Blue
		_Label7_17.Size = New System.Drawing.Size(57, 17)
		_Label7_17.Location = New System.Drawing.Point(200, 400)
		_Label7_17.TabIndex = 69
		_Label7_17.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label7_17.Enabled = True
		_Label7_17.Cursor = System.Windows.Forms.Cursors.Default
		_Label7_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label7_17.UseMnemonic = True
		_Label7_17.Visible = True
		_Label7_17.AutoSize = False
		_Label7_17.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label7_17.Name = "_Label7_17"
		_Label7_16.BackColor = System.Drawing.Color.FromArgb(0, 192, 192)
		_Label7_16.Text = "Command"
		_Label7_16.ForeColor = System.Drawing.Color.Blue
		_Label7_16.Size = New System.Drawing.Size(57, 17)
		_Label7_16.Location = New System.Drawing.Point(200, 376)
		_Label7_16.TabIndex = 68
		_Label7_16.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label7_16.Enabled = True
		_Label7_16.Cursor = System.Windows.Forms.Cursors.Default
		_Label7_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label7_16.UseMnemonic = True
		_Label7_16.Visible = True
		_Label7_16.AutoSize = False
		_Label7_16.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label7_16.Name = "_Label7_16"
		_Label7_15.BackColor = System.Drawing.Color.FromArgb(0, 192, 192)
		_Label7_15.Text = "encoder imode"
		_Label7_15.ForeColor = System.Drawing.Color.Blue
		_Label7_15.Size = New System.Drawing.Size(89, 17)
		_Label7_15.Location = New System.Drawing.Point(176, 352)
		_Label7_15.TabIndex = 67
		_Label7_15.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label7_15.Enabled = True
		_Label7_15.Cursor = System.Windows.Forms.Cursors.Default
		_Label7_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label7_15.UseMnemonic = True
		_Label7_15.Visible = True
		_Label7_15.AutoSize = False
		_Label7_15.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label7_15.Name = "_Label7_15"
		_Label7_14.BackColor = System.Drawing.Color.FromArgb(0, 192, 192)
		_Label7_14.Text = "output mode"
		_Label7_14.ForeColor = System.Drawing.Color.Blue
		_Label7_14.Size = New System.Drawing.Size(73, 17)
		_Label7_14.Location = New System.Drawing.Point(184, 312)
		_Label7_14.TabIndex = 66
		_Label7_14.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label7_14.Enabled = True
		_Label7_14.Cursor = System.Windows.Forms.Cursors.Default
		_Label7_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label7_14.UseMnemonic = True
		_Label7_14.Visible = True
		_Label7_14.AutoSize = False
		_Label7_14.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label7_14.Name = "_Label7_14"
		_Label7_13.BackColor = System.Drawing.Color.FromArgb(0, 192, 192)
		_Label7_13.Text = "Servo on"
		_Label7_13.ForeColor = System.Drawing.Color.Blue
		_Label7_13.Size = New System.Drawing.Size(57, 17)
		_Label7_13.Location = New System.Drawing.Point(200, 248)
		_Label7_13.TabIndex = 65
		_Label7_13.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label7_13.Enabled = True
		_Label7_13.Cursor = System.Windows.Forms.Cursors.Default
		_Label7_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label7_13.UseMnemonic = True
		_Label7_13.Visible = True
		_Label7_13.AutoSize = False
		_Label7_13.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label7_13.Name = "_Label7_13"
		_Label7_12.BackColor = System.Drawing.Color.FromArgb(0, 192, 192)
		_Label7_12.Text = "Direction"
		_Label7_12.ForeColor = System.Drawing.Color.Blue
		_Label7_12.Size = New System.Drawing.Size(57, 17)
		_Label7_12.Location = New System.Drawing.Point(200, 224)
		_Label7_12.TabIndex = 64
		_Label7_12.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label7_12.Enabled = True
		_Label7_12.Cursor = System.Windows.Forms.Cursors.Default
		_Label7_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label7_12.UseMnemonic = True
		_Label7_12.Visible = True
		_Label7_12.AutoSize = False
		_Label7_12.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label7_12.Name = "_Label7_12"
		_Label7_11.BackColor = System.Drawing.Color.FromArgb(0, 192, 192)
		_Label7_11.Text = "Mode"
		_Label7_11.ForeColor = System.Drawing.Color.Blue
		_Label7_11.Size = New System.Drawing.Size(57, 17)
		_Label7_11.Location = New System.Drawing.Point(200, 200)
		_Label7_11.TabIndex = 63
		_Label7_11.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label7_11.Enabled = True
		_Label7_11.Cursor = System.Windows.Forms.Cursors.Default
		_Label7_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label7_11.UseMnemonic = True
		_Label7_11.Visible = True
		_Label7_11.AutoSize = False
		_Label7_11.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label7_11.Name = "_Label7_11"
		_Label7_7.BackColor = System.Drawing.Color.FromArgb(0, 192, 192)
		_Label7_7.Text = "Arc Speed"
		_Label7_7.ForeColor = System.Drawing.Color.FromArgb(255, 0, 255)
		_Label7_7.Size = New System.Drawing.Size(81, 17)
		_Label7_7.Location = New System.Drawing.Point(8, 336)
		_Label7_7.TabIndex = 54
		_Label7_7.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label7_7.Enabled = True
		_Label7_7.Cursor = System.Windows.Forms.Cursors.Default
		_Label7_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label7_7.UseMnemonic = True
		_Label7_7.Visible = True
		_Label7_7.AutoSize = False
		_Label7_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label7_7.Name = "_Label7_7"
		_Label7_6.BackColor = System.Drawing.Color.FromArgb(0, 192, 192)
		_Label7_6.Text = "Search Speed"
		_Label7_6.ForeColor = System.Drawing.Color.FromArgb(255, 0, 255)
		_Label7_6.Size = New System.Drawing.Size(81, 17)
		_Label7_6.Location = New System.Drawing.Point(8, 312)
		_Label7_6.TabIndex = 53
		_Label7_6.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label7_6.Enabled = True
		_Label7_6.Cursor = System.Windows.Forms.Cursors.Default
		_Label7_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label7_6.UseMnemonic = True
		_Label7_6.Visible = True
		_Label7_6.AutoSize = False
		_Label7_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label7_6.Name = "_Label7_6"
		_Label7_5.BackColor = System.Drawing.Color.FromArgb(0, 192, 192)
		_Label7_5.Text = "Home Speed"
		_Label7_5.ForeColor = System.Drawing.Color.FromArgb(255, 0, 255)
		_Label7_5.Size = New System.Drawing.Size(81, 17)
		_Label7_5.Location = New System.Drawing.Point(8, 288)
		_Label7_5.TabIndex = 52
		_Label7_5.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label7_5.Enabled = True
		_Label7_5.Cursor = System.Windows.Forms.Cursors.Default
		_Label7_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label7_5.UseMnemonic = True
		_Label7_5.Visible = True
		_Label7_5.AutoSize = False
		_Label7_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label7_5.Name = "_Label7_5"
		_Label7_4.BackColor = System.Drawing.Color.FromArgb(0, 192, 192)
		_Label7_4.Text = "High Speed"
		_Label7_4.ForeColor = System.Drawing.Color.FromArgb(255, 0, 255)
		_Label7_4.Size = New System.Drawing.Size(81, 17)
		_Label7_4.Location = New System.Drawing.Point(8, 264)
		_Label7_4.TabIndex = 51
		_Label7_4.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label7_4.Enabled = True
		_Label7_4.Cursor = System.Windows.Forms.Cursors.Default
		_Label7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label7_4.UseMnemonic = True
		_Label7_4.Visible = True
		_Label7_4.AutoSize = False
		_Label7_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label7_4.Name = "_Label7_4"
		_Label7_3.BackColor = System.Drawing.Color.FromArgb(0, 192, 192)
		_Label7_3.Text = "Low Speed"
		_Label7_3.ForeColor = System.Drawing.Color.FromArgb(255, 0, 255)
		_Label7_3.Size = New System.Drawing.Size(81, 17)
		_Label7_3.Location = New System.Drawing.Point(8, 240)
		_Label7_3.TabIndex = 50
		_Label7_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label7_3.Enabled = True
		_Label7_3.Cursor = System.Windows.Forms.Cursors.Default
		_Label7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label7_3.UseMnemonic = True
		_Label7_3.Visible = True
		_Label7_3.AutoSize = False
		_Label7_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label7_3.Name = "_Label7_3"
		_Label7_2.BackColor = System.Drawing.Color.FromArgb(0, 192, 192)
		_Label7_2.Text = "Acc/Dec"
		_Label7_2.ForeColor = System.Drawing.Color.FromArgb(255, 0, 255)
		_Label7_2.Size = New System.Drawing.Size(81, 17)
		_Label7_2.Location = New System.Drawing.Point(8, 216)
		_Label7_2.TabIndex = 49
		_Label7_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label7_2.Enabled = True
		_Label7_2.Cursor = System.Windows.Forms.Cursors.Default
		_Label7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label7_2.UseMnemonic = True
		_Label7_2.Visible = True
		_Label7_2.AutoSize = False
		_Label7_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label7_2.Name = "_Label7_2"
		_Label7_1.BackColor = System.Drawing.Color.FromArgb(0, 192, 192)
		_Label7_1.Text = "DDA Cycle"
		_Label7_1.ForeColor = System.Drawing.Color.FromArgb(255, 0, 255)
		_Label7_1.Size = New System.Drawing.Size(81, 17)
		_Label7_1.Location = New System.Drawing.Point(8, 192)
		_Label7_1.TabIndex = 48
		_Label7_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label7_1.Enabled = True
		_Label7_1.Cursor = System.Windows.Forms.Cursors.Default
		_Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label7_1.UseMnemonic = True
		_Label7_1.Visible = True
		_Label7_1.AutoSize = False
		_Label7_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label7_1.Name = "_Label7_1"
		_Label7_0.BackColor = System.Drawing.Color.FromArgb(0, 192, 192)
		_Label7_0.Text = "Address(0~15)"
		_Label7_0.ForeColor = System.Drawing.Color.FromArgb(255, 0, 255)
		_Label7_0.Size = New System.Drawing.Size(81, 17)
		_Label7_0.Location = New System.Drawing.Point(8, 168)
		_Label7_0.TabIndex = 47
		_Label7_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label7_0.Enabled = True
		_Label7_0.Cursor = System.Windows.Forms.Cursors.Default
		_Label7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label7_0.UseMnemonic = True
		_Label7_0.Visible = True
		_Label7_0.AutoSize = False
		_Label7_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label7_0.Name = "_Label7_0"
		_op1_7.BackColor = System.Drawing.Color.Red
		_op1_7.Size = New System.Drawing.Size(14, 14)
		_op1_7.Location = New System.Drawing.Point(40, 96)
		_op1_7.Visible = True
		_op1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_op1_7.ForeColor = System.Drawing.Color.Black
		_op1_7.Text = "_op1_7"
		_op1_7.Name = "_op1_7"
		_b1_6.BackColor = System.Drawing.Color.Red
		_b1_6.Size = New System.Drawing.Size(14, 14)
		_b1_6.Location = New System.Drawing.Point(120, 80)
		_b1_6.Visible = True
		_b1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_b1_6.ForeColor = System.Drawing.Color.Black
		_b1_6.Text = "_b1_6"
		_b1_6.Name = "_b1_6"
		_Label5_7.Text = "Exist"
		_Label5_7.ForeColor = System.Drawing.Color.Red
		_Label5_7.Size = New System.Drawing.Size(25, 17)
		_Label5_7.Location = New System.Drawing.Point(112, 152)
		_Label5_7.TabIndex = 35
		_Label5_7.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label5_7.BackColor = System.Drawing.SystemColors.Control
		_Label5_7.Enabled = True
		_Label5_7.Cursor = System.Windows.Forms.Cursors.Default
		_Label5_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label5_7.UseMnemonic = True
		_Label5_7.Visible = True
		_Label5_7.AutoSize = False
		_Label5_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label5_7.Name = "_Label5_7"
		Exist.BackColor = System.Drawing.Color.Red
		Exist.Size = New System.Drawing.Size(14, 14)
		Exist.Location = New System.Drawing.Point(96, 152)
		Exist.Visible = True
		Exist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Exist.ForeColor = System.Drawing.Color.Black
		Exist.Text = "Exist"
		Exist.Name = "Exist"
		_Label5_6.Text = "C3"
		_Label5_6.ForeColor = System.Drawing.Color.Red
		_Label5_6.Size = New System.Drawing.Size(17, 17)
		_Label5_6.Location = New System.Drawing.Point(176, 96)
		_Label5_6.TabIndex = 34
		_Label5_6.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label5_6.BackColor = System.Drawing.SystemColors.Control
		_Label5_6.Enabled = True
		_Label5_6.Cursor = System.Windows.Forms.Cursors.Default
		_Label5_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label5_6.UseMnemonic = True
		_Label5_6.Visible = True
		_Label5_6.AutoSize = False
		_Label5_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label5_6.Name = "_Label5_6"
		_c1_6.BackColor = System.Drawing.Color.Red
		_c1_6.Size = New System.Drawing.Size(14, 14)
		_c1_6.Location = New System.Drawing.Point(160, 80)
		_c1_6.Visible = True
		_c1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_c1_6.ForeColor = System.Drawing.Color.Black
		_c1_6.Text = "_c1_6"
		_c1_6.Name = "_c1_6"
		_Label5_5.Text = "C2"
		_Label5_5.ForeColor = System.Drawing.Color.Red
		_Label5_5.Size = New System.Drawing.Size(17, 17)
		_Label5_5.Location = New System.Drawing.Point(176, 80)
		_Label5_5.TabIndex = 33
		_Label5_5.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label5_5.BackColor = System.Drawing.SystemColors.Control
		_Label5_5.Enabled = True
		_Label5_5.Cursor = System.Windows.Forms.Cursors.Default
		_Label5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label5_5.UseMnemonic = True
		_Label5_5.Visible = True
		_Label5_5.AutoSize = False
		_Label5_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label5_5.Name = "_Label5_5"
		_c1_5.BackColor = System.Drawing.Color.Red
		_c1_5.Size = New System.Drawing.Size(14, 14)
		_c1_5.Location = New System.Drawing.Point(160, 64)
		_c1_5.Visible = True
		_c1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_c1_5.ForeColor = System.Drawing.Color.Black
		_c1_5.Text = "_c1_5"
		_c1_5.Name = "_c1_5"
		_Label5_4.Text = "C1"
		_Label5_4.ForeColor = System.Drawing.Color.Red
		_Label5_4.Size = New System.Drawing.Size(17, 17)
		_Label5_4.Location = New System.Drawing.Point(176, 64)
		_Label5_4.TabIndex = 32
		_Label5_4.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label5_4.BackColor = System.Drawing.SystemColors.Control
		_Label5_4.Enabled = True
		_Label5_4.Cursor = System.Windows.Forms.Cursors.Default
		_Label5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label5_4.UseMnemonic = True
		_Label5_4.Visible = True
		_Label5_4.AutoSize = False
		_Label5_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label5_4.Name = "_Label5_4"
		_c1_4.BackColor = System.Drawing.Color.Red
		_c1_4.Size = New System.Drawing.Size(14, 14)
		_c1_4.Location = New System.Drawing.Point(160, 48)
		_c1_4.Visible = True
		_c1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_c1_4.ForeColor = System.Drawing.Color.Black
		_c1_4.Text = "_c1_4"
		_c1_4.Name = "_c1_4"
		_Label5_3.Text = "/Zl"
		_Label5_3.ForeColor = System.Drawing.Color.Red
		_Label5_3.Size = New System.Drawing.Size(17, 17)
		_Label5_3.Location = New System.Drawing.Point(176, 48)
		_Label5_3.TabIndex = 31
		_Label5_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label5_3.BackColor = System.Drawing.SystemColors.Control
		_Label5_3.Enabled = True
		_Label5_3.Cursor = System.Windows.Forms.Cursors.Default
		_Label5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label5_3.UseMnemonic = True
		_Label5_3.Visible = True
		_Label5_3.AutoSize = False
		_Label5_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label5_3.Name = "_Label5_3"
		_c1_3.BackColor = System.Drawing.Color.Red
		_c1_3.Size = New System.Drawing.Size(14, 14)
		_c1_3.Location = New System.Drawing.Point(160, 32)
		_c1_3.Visible = True
		_c1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_c1_3.ForeColor = System.Drawing.Color.Black
		_c1_3.Text = "_c1_3"
		_c1_3.Name = "_c1_3"
		_Label5_2.Text = "/Yl"
		_Label5_2.ForeColor = System.Drawing.Color.Red
		_Label5_2.Size = New System.Drawing.Size(17, 17)
		_Label5_2.Location = New System.Drawing.Point(176, 32)
		_Label5_2.TabIndex = 30
		_Label5_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label5_2.BackColor = System.Drawing.SystemColors.Control
		_Label5_2.Enabled = True
		_Label5_2.Cursor = System.Windows.Forms.Cursors.Default
		_Label5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label5_2.UseMnemonic = True
		_Label5_2.Visible = True
		_Label5_2.AutoSize = False
		_Label5_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label5_2.Name = "_Label5_2"
		_c1_2.BackColor = System.Drawing.Color.Red
		_c1_2.Size = New System.Drawing.Size(14, 14)
		_c1_2.Location = New System.Drawing.Point(160, 16)
		_c1_2.Visible = True
		_c1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_c1_2.ForeColor = System.Drawing.Color.Black
		_c1_2.Text = "_c1_2"
		_c1_2.Name = "_c1_2"
		_Label5_1.Text = "/Xl"
		_Label5_1.ForeColor = System.Drawing.Color.Red
		_Label5_1.Size = New System.Drawing.Size(17, 17)
		_Label5_1.Location = New System.Drawing.Point(176, 16)
		_Label5_1.TabIndex = 29
		_Label5_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label5_1.BackColor = System.Drawing.SystemColors.Control
		_Label5_1.Enabled = True
		_Label5_1.Cursor = System.Windows.Forms.Cursors.Default
		_Label5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label5_1.UseMnemonic = True
		_Label5_1.Visible = True
		_Label5_1.AutoSize = False
		_Label5_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label5_1.Name = "_Label5_1"
		_Label4_5.Text = "/ZL-"
		_Label4_5.ForeColor = System.Drawing.Color.Red
		_Label4_5.Size = New System.Drawing.Size(25, 17)
		_Label4_5.Location = New System.Drawing.Point(136, 80)
		_Label4_5.TabIndex = 28
		_Label4_5.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label4_5.BackColor = System.Drawing.SystemColors.Control
		_Label4_5.Enabled = True
		_Label4_5.Cursor = System.Windows.Forms.Cursors.Default
		_Label4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label4_5.UseMnemonic = True
		_Label4_5.Visible = True
		_Label4_5.AutoSize = False
		_Label4_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label4_5.Name = "_Label4_5"
		_b1_5.BackColor = System.Drawing.Color.Red
		_b1_5.Size = New System.Drawing.Size(14, 14)
		_b1_5.Location = New System.Drawing.Point(120, 64)
		_b1_5.Visible = True
		_b1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_b1_5.ForeColor = System.Drawing.Color.Black
		_b1_5.Text = "_b1_5"
		_b1_5.Name = "_b1_5"
		_Label4_4.Text = "/ZL+"
		_Label4_4.ForeColor = System.Drawing.Color.Red
		_Label4_4.Size = New System.Drawing.Size(25, 17)
		_Label4_4.Location = New System.Drawing.Point(136, 64)
		_Label4_4.TabIndex = 27
		_Label4_4.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label4_4.BackColor = System.Drawing.SystemColors.Control
		_Label4_4.Enabled = True
		_Label4_4.Cursor = System.Windows.Forms.Cursors.Default
		_Label4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label4_4.UseMnemonic = True
		_Label4_4.Visible = True
		_Label4_4.AutoSize = False
		_Label4_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label4_4.Name = "_Label4_4"
		_b1_4.BackColor = System.Drawing.Color.Red
		_b1_4.Size = New System.Drawing.Size(14, 14)
		_b1_4.Location = New System.Drawing.Point(120, 48)
		_b1_4.Visible = True
		_b1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_b1_4.ForeColor = System.Drawing.Color.Black
		_b1_4.Text = "_b1_4"
		_b1_4.Name = "_b1_4"
		_Label4_3.Text = "/YL-"
		_Label4_3.ForeColor = System.Drawing.Color.Red
		_Label4_3.Size = New System.Drawing.Size(25, 17)
		_Label4_3.Location = New System.Drawing.Point(136, 48)
		_Label4_3.TabIndex = 26
		_Label4_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label4_3.BackColor = System.Drawing.SystemColors.Control
		_Label4_3.Enabled = True
		_Label4_3.Cursor = System.Windows.Forms.Cursors.Default
		_Label4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label4_3.UseMnemonic = True
		_Label4_3.Visible = True
		_Label4_3.AutoSize = False
		_Label4_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label4_3.Name = "_Label4_3"
		_b1_3.BackColor = System.Drawing.Color.Red
		_b1_3.Size = New System.Drawing.Size(14, 14)
		_b1_3.Location = New System.Drawing.Point(120, 32)
		_b1_3.Visible = True
		_b1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_b1_3.ForeColor = System.Drawing.Color.Black
		_b1_3.Text = "_b1_3"
		_b1_3.Name = "_b1_3"
		_Label4_2.Text = "/YL+"
		_Label4_2.ForeColor = System.Drawing.Color.Red
		_Label4_2.Size = New System.Drawing.Size(25, 17)
		_Label4_2.Location = New System.Drawing.Point(136, 32)
		_Label4_2.TabIndex = 25
		_Label4_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label4_2.BackColor = System.Drawing.SystemColors.Control
		_Label4_2.Enabled = True
		_Label4_2.Cursor = System.Windows.Forms.Cursors.Default
		_Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label4_2.UseMnemonic = True
		_Label4_2.Visible = True
		_Label4_2.AutoSize = False
		_Label4_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label4_2.Name = "_Label4_2"
		_b1_2.BackColor = System.Drawing.Color.Red
		_b1_2.Size = New System.Drawing.Size(14, 14)
		_b1_2.Location = New System.Drawing.Point(120, 16)
		_b1_2.Visible = True
		_b1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_b1_2.ForeColor = System.Drawing.Color.Black
		_b1_2.Text = "_b1_2"
		_b1_2.Name = "_b1_2"
		_Label4_1.Text = "/XL-"
		_Label4_1.ForeColor = System.Drawing.Color.Red
		_Label4_1.Size = New System.Drawing.Size(25, 17)
		_Label4_1.Location = New System.Drawing.Point(136, 16)
		_Label4_1.TabIndex = 24
		_Label4_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label4_1.BackColor = System.Drawing.SystemColors.Control
		_Label4_1.Enabled = True
		_Label4_1.Cursor = System.Windows.Forms.Cursors.Default
		_Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label4_1.UseMnemonic = True
		_Label4_1.Visible = True
		_Label4_1.AutoSize = False
		_Label4_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label4_1.Name = "_Label4_1"
		_b1_1.BackColor = System.Drawing.Color.Red
		_b1_1.Size = New System.Drawing.Size(14, 14)
		_b1_1.Location = New System.Drawing.Point(120, 0)
		_b1_1.Visible = True
		_b1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_b1_1.ForeColor = System.Drawing.Color.Black
		_b1_1.Text = "_b1_1"
		_b1_1.Name = "_b1_1"
		_Label3_7.Text = "/EMG"
		_Label3_7.ForeColor = System.Drawing.Color.Red
		_Label3_7.Size = New System.Drawing.Size(33, 17)
		_Label3_7.Location = New System.Drawing.Point(96, 112)
		_Label3_7.TabIndex = 23
		_Label3_7.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label3_7.BackColor = System.Drawing.SystemColors.Control
		_Label3_7.Enabled = True
		_Label3_7.Cursor = System.Windows.Forms.Cursors.Default
		_Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label3_7.UseMnemonic = True
		_Label3_7.Visible = True
		_Label3_7.AutoSize = False
		_Label3_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label3_7.Name = "_Label3_7"
		_a1_7.BackColor = System.Drawing.Color.Red
		_a1_7.Size = New System.Drawing.Size(14, 14)
		_a1_7.Location = New System.Drawing.Point(80, 96)
		_a1_7.Visible = True
		_a1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_a1_7.ForeColor = System.Drawing.Color.Black
		_a1_7.Text = "_a1_7"
		_a1_7.Name = "_a1_7"
		_Label3_6.Text = "/Zsp"
		_Label3_6.ForeColor = System.Drawing.Color.Red
		_Label3_6.Size = New System.Drawing.Size(25, 17)
		_Label3_6.Location = New System.Drawing.Point(96, 96)
		_Label3_6.TabIndex = 22
		_Label3_6.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label3_6.BackColor = System.Drawing.SystemColors.Control
		_Label3_6.Enabled = True
		_Label3_6.Cursor = System.Windows.Forms.Cursors.Default
		_Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label3_6.UseMnemonic = True
		_Label3_6.Visible = True
		_Label3_6.AutoSize = False
		_Label3_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label3_6.Name = "_Label3_6"
		_a1_6.BackColor = System.Drawing.Color.Red
		_a1_6.Size = New System.Drawing.Size(14, 14)
		_a1_6.Location = New System.Drawing.Point(80, 80)
		_a1_6.Visible = True
		_a1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_a1_6.ForeColor = System.Drawing.Color.Black
		_a1_6.Text = "_a1_6"
		_a1_6.Name = "_a1_6"
		_Label3_5.Text = "/Ysp"
		_Label3_5.ForeColor = System.Drawing.Color.Red
		_Label3_5.Size = New System.Drawing.Size(25, 17)
		_Label3_5.Location = New System.Drawing.Point(96, 80)
		_Label3_5.TabIndex = 21
		_Label3_5.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label3_5.BackColor = System.Drawing.SystemColors.Control
		_Label3_5.Enabled = True
		_Label3_5.Cursor = System.Windows.Forms.Cursors.Default
		_Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label3_5.UseMnemonic = True
		_Label3_5.Visible = True
		_Label3_5.AutoSize = False
		_Label3_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label3_5.Name = "_Label3_5"
		_a1_5.BackColor = System.Drawing.Color.Red
		_a1_5.Size = New System.Drawing.Size(14, 14)
		_a1_5.Location = New System.Drawing.Point(80, 64)
		_a1_5.Visible = True
		_a1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_a1_5.ForeColor = System.Drawing.Color.Black
		_a1_5.Text = "_a1_5"
		_a1_5.Name = "_a1_5"
		_Label3_4.Text = "/Xsp"
		_Label3_4.ForeColor = System.Drawing.Color.Red
		_Label3_4.Size = New System.Drawing.Size(25, 17)
		_Label3_4.Location = New System.Drawing.Point(96, 64)
		_Label3_4.TabIndex = 20
		_Label3_4.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label3_4.BackColor = System.Drawing.SystemColors.Control
		_Label3_4.Enabled = True
		_Label3_4.Cursor = System.Windows.Forms.Cursors.Default
		_Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label3_4.UseMnemonic = True
		_Label3_4.Visible = True
		_Label3_4.AutoSize = False
		_Label3_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label3_4.Name = "_Label3_4"
		_a1_4.BackColor = System.Drawing.Color.Red
		_a1_4.Size = New System.Drawing.Size(14, 14)
		_a1_4.Location = New System.Drawing.Point(80, 48)
		_a1_4.Visible = True
		_a1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_a1_4.ForeColor = System.Drawing.Color.Black
		_a1_4.Text = "_a1_4"
		_a1_4.Name = "_a1_4"
		_Label3_3.Text = "/F2H"
		_Label3_3.ForeColor = System.Drawing.Color.Red
		_Label3_3.Size = New System.Drawing.Size(25, 17)
		_Label3_3.Location = New System.Drawing.Point(96, 48)
		_Label3_3.TabIndex = 19
		_Label3_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label3_3.BackColor = System.Drawing.SystemColors.Control
		_Label3_3.Enabled = True
		_Label3_3.Cursor = System.Windows.Forms.Cursors.Default
		_Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label3_3.UseMnemonic = True
		_Label3_3.Visible = True
		_Label3_3.AutoSize = False
		_Label3_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label3_3.Name = "_Label3_3"
		_a1_3.BackColor = System.Drawing.Color.Red
		_a1_3.Size = New System.Drawing.Size(14, 14)
		_a1_3.Location = New System.Drawing.Point(80, 32)
		_a1_3.Visible = True
		_a1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_a1_3.ForeColor = System.Drawing.Color.Black
		_a1_3.Text = "_a1_3"
		_a1_3.Name = "_a1_3"
		_Label3_2.Text = "/F2E"
		_Label3_2.ForeColor = System.Drawing.Color.Red
		_Label3_2.Size = New System.Drawing.Size(25, 17)
		_Label3_2.Location = New System.Drawing.Point(96, 32)
		_Label3_2.TabIndex = 18
		_Label3_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label3_2.BackColor = System.Drawing.SystemColors.Control
		_Label3_2.Enabled = True
		_Label3_2.Cursor = System.Windows.Forms.Cursors.Default
		_Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label3_2.UseMnemonic = True
		_Label3_2.Visible = True
		_Label3_2.AutoSize = False
		_Label3_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label3_2.Name = "_Label3_2"
		_a1_2.BackColor = System.Drawing.Color.Red
		_a1_2.Size = New System.Drawing.Size(14, 14)
		_a1_2.Location = New System.Drawing.Point(80, 16)
		_a1_2.Visible = True
		_a1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_a1_2.ForeColor = System.Drawing.Color.Black
		_a1_2.Text = "_a1_2"
		_a1_2.Name = "_a1_2"
		_Label3_1.Text = "/F1F"
		_Label3_1.ForeColor = System.Drawing.Color.Red
		_Label3_1.Size = New System.Drawing.Size(25, 17)
		_Label3_1.Location = New System.Drawing.Point(96, 16)
		_Label3_1.TabIndex = 17
		_Label3_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label3_1.BackColor = System.Drawing.SystemColors.Control
		_Label3_1.Enabled = True
		_Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		_Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label3_1.UseMnemonic = True
		_Label3_1.Visible = True
		_Label3_1.AutoSize = False
		_Label3_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label3_1.Name = "_Label3_1"
		_a1_1.BackColor = System.Drawing.Color.Red
		_a1_1.Size = New System.Drawing.Size(14, 14)
		_a1_1.Location = New System.Drawing.Point(80, 0)
		_a1_1.Visible = True
		_a1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_a1_1.ForeColor = System.Drawing.Color.Black
		_a1_1.Text = "_a1_1"
		_a1_1.Name = "_a1_1"
		_Label2_6.Text = "OP7"
		_Label2_6.ForeColor = System.Drawing.Color.Red
		_Label2_6.Size = New System.Drawing.Size(25, 17)
		_Label2_6.Location = New System.Drawing.Point(56, 96)
		_Label2_6.TabIndex = 16
		_Label2_6.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label2_6.BackColor = System.Drawing.SystemColors.Control
		_Label2_6.Enabled = True
		_Label2_6.Cursor = System.Windows.Forms.Cursors.Default
		_Label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label2_6.UseMnemonic = True
		_Label2_6.Visible = True
		_Label2_6.AutoSize = False
		_Label2_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label2_6.Name = "_Label2_6"
		_op1_6.BackColor = System.Drawing.Color.Red
		_op1_6.Size = New System.Drawing.Size(14, 14)
		_op1_6.Location = New System.Drawing.Point(40, 80)
		_op1_6.Visible = True
		_op1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_op1_6.ForeColor = System.Drawing.Color.Black
		_op1_6.Text = "_op1_6"
		_op1_6.Name = "_op1_6"
		_Label2_5.Text = "OP6"
		_Label2_5.ForeColor = System.Drawing.Color.Red
		_Label2_5.Size = New System.Drawing.Size(25, 17)
		_Label2_5.Location = New System.Drawing.Point(56, 80)
		_Label2_5.TabIndex = 15
		_Label2_5.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label2_5.BackColor = System.Drawing.SystemColors.Control
		_Label2_5.Enabled = True
		_Label2_5.Cursor = System.Windows.Forms.Cursors.Default
		_Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label2_5.UseMnemonic = True
		_Label2_5.Visible = True
		_Label2_5.AutoSize = False
		_Label2_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label2_5.Name = "_Label2_5"
		_op1_5.BackColor = System.Drawing.Color.Red
		_op1_5.Size = New System.Drawing.Size(14, 14)
		_op1_5.Location = New System.Drawing.Point(40, 64)
		_op1_5.Visible = True
		_op1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_op1_5.ForeColor = System.Drawing.Color.Black
		_op1_5.Text = "_op1_5"
		_op1_5.Name = "_op1_5"
		_Label2_4.Text = "OP5"
		_Label2_4.ForeColor = System.Drawing.Color.Red
		_Label2_4.Size = New System.Drawing.Size(25, 17)
		_Label2_4.Location = New System.Drawing.Point(56, 64)
		_Label2_4.TabIndex = 14
		_Label2_4.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label2_4.BackColor = System.Drawing.SystemColors.Control
		_Label2_4.Enabled = True
		_Label2_4.Cursor = System.Windows.Forms.Cursors.Default
		_Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label2_4.UseMnemonic = True
		_Label2_4.Visible = True
		_Label2_4.AutoSize = False
		_Label2_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label2_4.Name = "_Label2_4"
		_op1_4.BackColor = System.Drawing.Color.Red
		_op1_4.Size = New System.Drawing.Size(14, 14)
		_op1_4.Location = New System.Drawing.Point(40, 48)
		_op1_4.Visible = True
		_op1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_op1_4.ForeColor = System.Drawing.Color.Black
		_op1_4.Text = "_op1_4"
		_op1_4.Name = "_op1_4"
		_Label2_3.Text = "OP4"
		_Label2_3.ForeColor = System.Drawing.Color.Red
		_Label2_3.Size = New System.Drawing.Size(25, 17)
		_Label2_3.Location = New System.Drawing.Point(56, 48)
		_Label2_3.TabIndex = 13
		_Label2_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label2_3.BackColor = System.Drawing.SystemColors.Control
		_Label2_3.Enabled = True
		_Label2_3.Cursor = System.Windows.Forms.Cursors.Default
		_Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label2_3.UseMnemonic = True
		_Label2_3.Visible = True
		_Label2_3.AutoSize = False
		_Label2_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label2_3.Name = "_Label2_3"
		_op1_3.BackColor = System.Drawing.Color.Red
		_op1_3.Size = New System.Drawing.Size(14, 14)
		_op1_3.Location = New System.Drawing.Point(40, 32)
		_op1_3.Visible = True
		_op1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_op1_3.ForeColor = System.Drawing.Color.Black
		_op1_3.Text = "_op1_3"
		_op1_3.Name = "_op1_3"
		_Label2_2.Text = "OP3"
		_Label2_2.ForeColor = System.Drawing.Color.Red
		_Label2_2.Size = New System.Drawing.Size(25, 17)
		_Label2_2.Location = New System.Drawing.Point(56, 32)
		_Label2_2.TabIndex = 12
		_Label2_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label2_2.BackColor = System.Drawing.SystemColors.Control
		_Label2_2.Enabled = True
		_Label2_2.Cursor = System.Windows.Forms.Cursors.Default
		_Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label2_2.UseMnemonic = True
		_Label2_2.Visible = True
		_Label2_2.AutoSize = False
		_Label2_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label2_2.Name = "_Label2_2"
		_op1_2.BackColor = System.Drawing.Color.Red
		_op1_2.Size = New System.Drawing.Size(14, 14)
		_op1_2.Location = New System.Drawing.Point(40, 16)
		_op1_2.Visible = True
		_op1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_op1_2.ForeColor = System.Drawing.Color.Black
		_op1_2.Text = "_op1_2"
		_op1_2.Name = "_op1_2"
		_Label2_1.Text = "OP2"
		_Label2_1.ForeColor = System.Drawing.Color.Red
		_Label2_1.Size = New System.Drawing.Size(25, 17)
		_Label2_1.Location = New System.Drawing.Point(56, 16)
		_Label2_1.TabIndex = 11
		_Label2_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label2_1.BackColor = System.Drawing.SystemColors.Control
		_Label2_1.Enabled = True
		_Label2_1.Cursor = System.Windows.Forms.Cursors.Default
		_Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label2_1.UseMnemonic = True
		_Label2_1.Visible = True
		_Label2_1.AutoSize = False
		_Label2_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label2_1.Name = "_Label2_1"
		_op1_1.BackColor = System.Drawing.Color.Red
		_op1_1.Size = New System.Drawing.Size(14, 14)
		_op1_1.Location = New System.Drawing.Point(40, 0)
		_op1_1.Visible = True
		_op1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_op1_1.ForeColor = System.Drawing.Color.Black
		_op1_1.Text = "_op1_1"
		_op1_1.Name = "_op1_1"
		_Label1_7.Text = "/IP8"
		_Label1_7.ForeColor = System.Drawing.Color.Red
		_Label1_7.Size = New System.Drawing.Size(25, 17)
		_Label1_7.Location = New System.Drawing.Point(16, 112)
		_Label1_7.TabIndex = 10
		_Label1_7.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label1_7.BackColor = System.Drawing.SystemColors.Control
		_Label1_7.Enabled = True
		_Label1_7.Cursor = System.Windows.Forms.Cursors.Default
		_Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label1_7.UseMnemonic = True
		_Label1_7.Visible = True
		_Label1_7.AutoSize = False
		_Label1_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label1_7.Name = "_Label1_7"
		_ip1_7.BackColor = System.Drawing.Color.Red
		_ip1_7.Size = New System.Drawing.Size(14, 14)
		_ip1_7.Location = New System.Drawing.Point(0, 96)
		_ip1_7.Visible = True
		_ip1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ip1_7.ForeColor = System.Drawing.Color.Black
		_ip1_7.Text = "_ip1_7"
		_ip1_7.Name = "_ip1_7"
		_Label1_6.Text = "/IP7"
		_Label1_6.ForeColor = System.Drawing.Color.Red
		_Label1_6.Size = New System.Drawing.Size(25, 17)
		_Label1_6.Location = New System.Drawing.Point(16, 96)
		_Label1_6.TabIndex = 9
		_Label1_6.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label1_6.BackColor = System.Drawing.SystemColors.Control
		_Label1_6.Enabled = True
		_Label1_6.Cursor = System.Windows.Forms.Cursors.Default
		_Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label1_6.UseMnemonic = True
		_Label1_6.Visible = True
		_Label1_6.AutoSize = False
		_Label1_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label1_6.Name = "_Label1_6"
		_ip1_6.BackColor = System.Drawing.Color.Red
		_ip1_6.Size = New System.Drawing.Size(14, 14)
		_ip1_6.Location = New System.Drawing.Point(0, 80)
		_ip1_6.Visible = True
		_ip1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ip1_6.ForeColor = System.Drawing.Color.Black
		_ip1_6.Text = "_ip1_6"
		_ip1_6.Name = "_ip1_6"
		_Label1_5.Text = "/IP6"
		_Label1_5.ForeColor = System.Drawing.Color.Red
		_Label1_5.Size = New System.Drawing.Size(25, 17)
		_Label1_5.Location = New System.Drawing.Point(16, 80)
		_Label1_5.TabIndex = 8
		_Label1_5.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label1_5.BackColor = System.Drawing.SystemColors.Control
		_Label1_5.Enabled = True
		_Label1_5.Cursor = System.Windows.Forms.Cursors.Default
		_Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label1_5.UseMnemonic = True
		_Label1_5.Visible = True
		_Label1_5.AutoSize = False
		_Label1_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label1_5.Name = "_Label1_5"
		_ip1_5.BackColor = System.Drawing.Color.Red
		_ip1_5.Size = New System.Drawing.Size(14, 14)
		_ip1_5.Location = New System.Drawing.Point(0, 64)
		_ip1_5.Visible = True
		_ip1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ip1_5.ForeColor = System.Drawing.Color.Black
		_ip1_5.Text = "_ip1_5"
		_ip1_5.Name = "_ip1_5"
		_Label1_4.Text = "/IP5"
		_Label1_4.ForeColor = System.Drawing.Color.Red
		_Label1_4.Size = New System.Drawing.Size(25, 17)
		_Label1_4.Location = New System.Drawing.Point(16, 64)
		_Label1_4.TabIndex = 7
		_Label1_4.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label1_4.BackColor = System.Drawing.SystemColors.Control
		_Label1_4.Enabled = True
		_Label1_4.Cursor = System.Windows.Forms.Cursors.Default
		_Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label1_4.UseMnemonic = True
		_Label1_4.Visible = True
		_Label1_4.AutoSize = False
		_Label1_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label1_4.Name = "_Label1_4"
		_ip1_4.BackColor = System.Drawing.Color.Red
		_ip1_4.Size = New System.Drawing.Size(14, 14)
		_ip1_4.Location = New System.Drawing.Point(0, 48)
		_ip1_4.Visible = True
		_ip1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ip1_4.ForeColor = System.Drawing.Color.Black
		_ip1_4.Text = "_ip1_4"
		_ip1_4.Name = "_ip1_4"
		_Label1_3.Text = "/IP4"
		_Label1_3.ForeColor = System.Drawing.Color.Red
		_Label1_3.Size = New System.Drawing.Size(25, 17)
		_Label1_3.Location = New System.Drawing.Point(16, 48)
		_Label1_3.TabIndex = 6
		_Label1_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label1_3.BackColor = System.Drawing.SystemColors.Control
		_Label1_3.Enabled = True
		_Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		_Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label1_3.UseMnemonic = True
		_Label1_3.Visible = True
		_Label1_3.AutoSize = False
		_Label1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label1_3.Name = "_Label1_3"
		_ip1_3.BackColor = System.Drawing.Color.Red
		_ip1_3.Size = New System.Drawing.Size(14, 14)
		_ip1_3.Location = New System.Drawing.Point(0, 32)
		_ip1_3.Visible = True
		_ip1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ip1_3.ForeColor = System.Drawing.Color.Black
		_ip1_3.Text = "_ip1_3"
		_ip1_3.Name = "_ip1_3"
		_Label1_2.Text = "/IP3"
		_Label1_2.ForeColor = System.Drawing.Color.Red
		_Label1_2.Size = New System.Drawing.Size(25, 17)
		_Label1_2.Location = New System.Drawing.Point(16, 32)
		_Label1_2.TabIndex = 5
		_Label1_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label1_2.BackColor = System.Drawing.SystemColors.Control
		_Label1_2.Enabled = True
		_Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		_Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label1_2.UseMnemonic = True
		_Label1_2.Visible = True
		_Label1_2.AutoSize = False
		_Label1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label1_2.Name = "_Label1_2"
		_ip1_2.BackColor = System.Drawing.Color.Red
		_ip1_2.Size = New System.Drawing.Size(14, 14)
		_ip1_2.Location = New System.Drawing.Point(0, 16)
		_ip1_2.Visible = True
		_ip1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ip1_2.ForeColor = System.Drawing.Color.Black
		_ip1_2.Text = "_ip1_2"
		_ip1_2.Name = "_ip1_2"
		_Label1_1.Text = "/IP2"
		_Label1_1.ForeColor = System.Drawing.Color.Red
		_Label1_1.Size = New System.Drawing.Size(25, 17)
		_Label1_1.Location = New System.Drawing.Point(16, 16)
		_Label1_1.TabIndex = 4
		_Label1_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label1_1.BackColor = System.Drawing.SystemColors.Control
		_Label1_1.Enabled = True
		_Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		_Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label1_1.UseMnemonic = True
		_Label1_1.Visible = True
		_Label1_1.AutoSize = False
		_Label1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label1_1.Name = "_Label1_1"
		_ip1_1.BackColor = System.Drawing.Color.Red
		_ip1_1.Size = New System.Drawing.Size(14, 14)
		_ip1_1.Location = New System.Drawing.Point(0, 0)
		_ip1_1.Visible = True
		_ip1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ip1_1.ForeColor = System.Drawing.Color.Black
		_ip1_1.Text = "_ip1_1"
		_ip1_1.Name = "_ip1_1"
		_c1_7.BackColor = System.Drawing.Color.Red
		_c1_7.Size = New System.Drawing.Size(14, 14)
		_c1_7.Location = New System.Drawing.Point(160, 96)
		_c1_7.Visible = True
		_c1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_c1_7.ForeColor = System.Drawing.Color.Black
		_c1_7.Text = "_c1_7"
		_c1_7.Name = "_c1_7"
		_Label4_0.Text = "/XL+"
		_Label4_0.ForeColor = System.Drawing.Color.Red
		_Label4_0.Size = New System.Drawing.Size(25, 17)
		_Label4_0.Location = New System.Drawing.Point(136, 0)
		_Label4_0.TabIndex = 3
		_Label4_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label4_0.BackColor = System.Drawing.SystemColors.Control
		_Label4_0.Enabled = True
		_Label4_0.Cursor = System.Windows.Forms.Cursors.Default
		_Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label4_0.UseMnemonic = True
		_Label4_0.Visible = True
		_Label4_0.AutoSize = False
		_Label4_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label4_0.Name = "_Label4_0"
		_Label3_0.Text = "/F1E"
		_Label3_0.ForeColor = System.Drawing.Color.Red
		_Label3_0.Size = New System.Drawing.Size(25, 17)
		_Label3_0.Location = New System.Drawing.Point(96, 0)
		_Label3_0.TabIndex = 2
		_Label3_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label3_0.BackColor = System.Drawing.SystemColors.Control
		_Label3_0.Enabled = True
		_Label3_0.Cursor = System.Windows.Forms.Cursors.Default
		_Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label3_0.UseMnemonic = True
		_Label3_0.Visible = True
		_Label3_0.AutoSize = False
		_Label3_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label3_0.Name = "_Label3_0"
		_a1_8.BackColor = System.Drawing.Color.Red
		_a1_8.Size = New System.Drawing.Size(14, 14)
		_a1_8.Location = New System.Drawing.Point(80, 112)
		_a1_8.Visible = True
		_a1_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_a1_8.ForeColor = System.Drawing.Color.Black
		_a1_8.Text = "_a1_8"
		_a1_8.Name = "_a1_8"
		_Label2_0.Text = "OP1"
		_Label2_0.ForeColor = System.Drawing.Color.Red
		_Label2_0.Size = New System.Drawing.Size(25, 17)
		_Label2_0.Location = New System.Drawing.Point(56, 0)
		_Label2_0.TabIndex = 1
		_Label2_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label2_0.BackColor = System.Drawing.SystemColors.Control
		_Label2_0.Enabled = True
		_Label2_0.Cursor = System.Windows.Forms.Cursors.Default
		_Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label2_0.UseMnemonic = True
		_Label2_0.Visible = True
		_Label2_0.AutoSize = False
		_Label2_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label2_0.Name = "_Label2_0"
		_Label1_0.Text = "/IP1"
		_Label1_0.ForeColor = System.Drawing.Color.Red
		_Label1_0.Size = New System.Drawing.Size(25, 17)
		_Label1_0.Location = New System.Drawing.Point(16, 0)
		_Label1_0.TabIndex = 0
		_Label1_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label1_0.BackColor = System.Drawing.SystemColors.Control
		_Label1_0.Enabled = True
		_Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		_Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label1_0.UseMnemonic = True
		_Label1_0.Visible = True
		_Label1_0.AutoSize = False
		_Label1_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label1_0.Name = "_Label1_0"
		_ip1_8.BackColor = System.Drawing.Color.Red
		_ip1_8.Size = New System.Drawing.Size(14, 14)
		_ip1_8.Location = New System.Drawing.Point(0, 112)
		_ip1_8.Visible = True
		_ip1_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ip1_8.ForeColor = System.Drawing.Color.Black
		_ip1_8.Text = "_ip1_8"
		_ip1_8.Name = "_ip1_8"
		Me.Controls.Add(UDTEST)
		Me.Controls.Add(Z_ext)
		Me.Controls.Add(Z_oe)
		Me.Controls.Add(Y_ext)
		Me.Controls.Add(Y_oe)
		Me.Controls.Add(X_ext)
		Me.Controls.Add(X_oe)
		Me.Controls.Add(PresetPosition)
		Me.Controls.Add(DecStop)
		Me.Controls.Add(Csp)
		Me.Controls.Add(BackHome01)
		Me.Controls.Add(Uparameter)
		Me.Controls.Add(ZP)
		Me.Controls.Add(ZC)
		Me.Controls.Add(ZencMode)
		Me.Controls.Add(ZddaMode)
		Me.Controls.Add(YP)
		Me.Controls.Add(YC)
		Me.Controls.Add(YencMode)
		Me.Controls.Add(YddaMode)
		Me.Controls.Add(XP)
		Me.Controls.Add(XC)
		Me.Controls.Add(XencMode)
		Me.Controls.Add(XddaMode)
		Me.Controls.Add(pZson)
		Me.Controls.Add(pZdir)
		Me.Controls.Add(pZmode)
		Me.Controls.Add(pYson)
		Me.Controls.Add(pYdir)
		Me.Controls.Add(pYmode)
		Me.Controls.Add(pXson)
		Me.Controls.Add(pXdir)
		Me.Controls.Add(pXmode)
		Me.Controls.Add(pArcSpd)
		Me.Controls.Add(pSearchSpd)
		Me.Controls.Add(pHomeSpd)
		Me.Controls.Add(pHSP)
		Me.Controls.Add(pLSP)
		Me.Controls.Add(pAD)
		Me.Controls.Add(pDDA)
		Me.Controls.Add(pAddress)
		Me.Controls.Add(INTP_Xyz)
		Me.Controls.Add(Do1)
		Me.Controls.Add(IntpArc)
		Me.Controls.Add(IntpCircle)
		Me.Controls.Add(IntpLine)
		Me.Controls.Add(IntpPulse)
		Me.Controls.Add(PulseMove)
		Me.Controls.Add(BackHome)
		Me.Controls.Add(ResetSystem)
		Me.Controls.Add(StopAll)
		Me.Controls.Add(StopAxis)
		Me.Controls.Add(_Label7_20)
		Me.Controls.Add(_Label7_19)
		Me.Controls.Add(_Label7_18)
		Me.Controls.Add(_Label7_17)
		Me.Controls.Add(_Label7_16)
		Me.Controls.Add(_Label7_15)
		Me.Controls.Add(_Label7_14)
		Me.Controls.Add(_Label7_13)
		Me.Controls.Add(_Label7_12)
		Me.Controls.Add(_Label7_11)
		Me.Controls.Add(_Label7_7)
		Me.Controls.Add(_Label7_6)
		Me.Controls.Add(_Label7_5)
		Me.Controls.Add(_Label7_4)
		Me.Controls.Add(_Label7_3)
		Me.Controls.Add(_Label7_2)
		Me.Controls.Add(_Label7_1)
		Me.Controls.Add(_Label7_0)
		Me.Controls.Add(_op1_7)
		Me.Controls.Add(_b1_6)
		Me.Controls.Add(_Label5_7)
		Me.Controls.Add(Exist)
		Me.Controls.Add(_Label5_6)
		Me.Controls.Add(_c1_6)
		Me.Controls.Add(_Label5_5)
		Me.Controls.Add(_c1_5)
		Me.Controls.Add(_Label5_4)
		Me.Controls.Add(_c1_4)
		Me.Controls.Add(_Label5_3)
		Me.Controls.Add(_c1_3)
		Me.Controls.Add(_Label5_2)
		Me.Controls.Add(_c1_2)
		Me.Controls.Add(_Label5_1)
		Me.Controls.Add(_Label4_5)
		Me.Controls.Add(_b1_5)
		Me.Controls.Add(_Label4_4)
		Me.Controls.Add(_b1_4)
		Me.Controls.Add(_Label4_3)
		Me.Controls.Add(_b1_3)
		Me.Controls.Add(_Label4_2)
		Me.Controls.Add(_b1_2)
		Me.Controls.Add(_Label4_1)
		Me.Controls.Add(_b1_1)
		Me.Controls.Add(_Label3_7)
		Me.Controls.Add(_a1_7)
		Me.Controls.Add(_Label3_6)
		Me.Controls.Add(_a1_6)
		Me.Controls.Add(_Label3_5)
		Me.Controls.Add(_a1_5)
		Me.Controls.Add(_Label3_4)
		Me.Controls.Add(_a1_4)
		Me.Controls.Add(_Label3_3)
		Me.Controls.Add(_a1_3)
		Me.Controls.Add(_Label3_2)
		Me.Controls.Add(_a1_2)
		Me.Controls.Add(_Label3_1)
		Me.Controls.Add(_a1_1)
		Me.Controls.Add(_Label2_6)
		Me.Controls.Add(_op1_6)
		Me.Controls.Add(_Label2_5)
		Me.Controls.Add(_op1_5)
		Me.Controls.Add(_Label2_4)
		Me.Controls.Add(_op1_4)
		Me.Controls.Add(_Label2_3)
		Me.Controls.Add(_op1_3)
		Me.Controls.Add(_Label2_2)
		Me.Controls.Add(_op1_2)
		Me.Controls.Add(_Label2_1)
		Me.Controls.Add(_op1_1)
		Me.Controls.Add(_Label1_7)
		Me.Controls.Add(_ip1_7)
		Me.Controls.Add(_Label1_6)
		Me.Controls.Add(_ip1_6)
		Me.Controls.Add(_Label1_5)
		Me.Controls.Add(_ip1_5)
		Me.Controls.Add(_Label1_4)
		Me.Controls.Add(_ip1_4)
		Me.Controls.Add(_Label1_3)
		Me.Controls.Add(_ip1_3)
		Me.Controls.Add(_Label1_2)
		Me.Controls.Add(_ip1_2)
		Me.Controls.Add(_Label1_1)
		Me.Controls.Add(_ip1_1)
		Me.Controls.Add(_c1_7)
		Me.Controls.Add(_Label4_0)
		Me.Controls.Add(_Label3_0)
		Me.Controls.Add(_a1_8)
		Me.Controls.Add(_Label2_0)
		Me.Controls.Add(_Label1_0)
		Me.Controls.Add(_ip1_8)
		Me.Label1.SetIndex(_Label1_7, CType(7, Short))
		Me.Label1.SetIndex(_Label1_6, CType(6, Short))
		Me.Label1.SetIndex(_Label1_5, CType(5, Short))
		Me.Label1.SetIndex(_Label1_4, CType(4, Short))
		Me.Label1.SetIndex(_Label1_3, CType(3, Short))
		Me.Label1.SetIndex(_Label1_2, CType(2, Short))
		Me.Label1.SetIndex(_Label1_1, CType(1, Short))
		Me.Label1.SetIndex(_Label1_0, CType(0, Short))
		Me.Label2.SetIndex(_Label2_6, CType(6, Short))
		Me.Label2.SetIndex(_Label2_5, CType(5, Short))
		Me.Label2.SetIndex(_Label2_4, CType(4, Short))
		Me.Label2.SetIndex(_Label2_3, CType(3, Short))
		Me.Label2.SetIndex(_Label2_2, CType(2, Short))
		Me.Label2.SetIndex(_Label2_1, CType(1, Short))
		Me.Label2.SetIndex(_Label2_0, CType(0, Short))
		Me.Label3.SetIndex(_Label3_7, CType(7, Short))
		Me.Label3.SetIndex(_Label3_6, CType(6, Short))
		Me.Label3.SetIndex(_Label3_5, CType(5, Short))
		Me.Label3.SetIndex(_Label3_4, CType(4, Short))
		Me.Label3.SetIndex(_Label3_3, CType(3, Short))
		Me.Label3.SetIndex(_Label3_2, CType(2, Short))
		Me.Label3.SetIndex(_Label3_1, CType(1, Short))
		Me.Label3.SetIndex(_Label3_0, CType(0, Short))
		Me.Label4.SetIndex(_Label4_5, CType(5, Short))
		Me.Label4.SetIndex(_Label4_4, CType(4, Short))
		Me.Label4.SetIndex(_Label4_3, CType(3, Short))
		Me.Label4.SetIndex(_Label4_2, CType(2, Short))
		Me.Label4.SetIndex(_Label4_1, CType(1, Short))
		Me.Label4.SetIndex(_Label4_0, CType(0, Short))
		Me.Label5.SetIndex(_Label5_7, CType(7, Short))
		Me.Label5.SetIndex(_Label5_6, CType(6, Short))
		Me.Label5.SetIndex(_Label5_5, CType(5, Short))
		Me.Label5.SetIndex(_Label5_4, CType(4, Short))
		Me.Label5.SetIndex(_Label5_3, CType(3, Short))
		Me.Label5.SetIndex(_Label5_2, CType(2, Short))
		Me.Label5.SetIndex(_Label5_1, CType(1, Short))
		Me.Label7.SetIndex(_Label7_20, CType(20, Short))
		Me.Label7.SetIndex(_Label7_19, CType(19, Short))
		Me.Label7.SetIndex(_Label7_18, CType(18, Short))
		Me.Label7.SetIndex(_Label7_17, CType(17, Short))
		Me.Label7.SetIndex(_Label7_16, CType(16, Short))
		Me.Label7.SetIndex(_Label7_15, CType(15, Short))
		Me.Label7.SetIndex(_Label7_14, CType(14, Short))
		Me.Label7.SetIndex(_Label7_13, CType(13, Short))
		Me.Label7.SetIndex(_Label7_12, CType(12, Short))
		Me.Label7.SetIndex(_Label7_11, CType(11, Short))
		Me.Label7.SetIndex(_Label7_7, CType(7, Short))
		Me.Label7.SetIndex(_Label7_6, CType(6, Short))
		Me.Label7.SetIndex(_Label7_5, CType(5, Short))
		Me.Label7.SetIndex(_Label7_4, CType(4, Short))
		Me.Label7.SetIndex(_Label7_3, CType(3, Short))
		Me.Label7.SetIndex(_Label7_2, CType(2, Short))
		Me.Label7.SetIndex(_Label7_1, CType(1, Short))
		Me.Label7.SetIndex(_Label7_0, CType(0, Short))
		Me.a1.SetIndex(_a1_7, CType(7, Short))
		Me.a1.SetIndex(_a1_6, CType(6, Short))
		Me.a1.SetIndex(_a1_5, CType(5, Short))
		Me.a1.SetIndex(_a1_4, CType(4, Short))
		Me.a1.SetIndex(_a1_3, CType(3, Short))
		Me.a1.SetIndex(_a1_2, CType(2, Short))
		Me.a1.SetIndex(_a1_1, CType(1, Short))
		Me.a1.SetIndex(_a1_8, CType(8, Short))
		Me.b1.SetIndex(_b1_6, CType(6, Short))
		Me.b1.SetIndex(_b1_5, CType(5, Short))
		Me.b1.SetIndex(_b1_4, CType(4, Short))
		Me.b1.SetIndex(_b1_3, CType(3, Short))
		Me.b1.SetIndex(_b1_2, CType(2, Short))
		Me.b1.SetIndex(_b1_1, CType(1, Short))
		Me.c1.SetIndex(_c1_6, CType(6, Short))
		Me.c1.SetIndex(_c1_5, CType(5, Short))
		Me.c1.SetIndex(_c1_4, CType(4, Short))
		Me.c1.SetIndex(_c1_3, CType(3, Short))
		Me.c1.SetIndex(_c1_2, CType(2, Short))
		Me.c1.SetIndex(_c1_7, CType(7, Short))
		Me.ip1.SetIndex(_ip1_7, CType(7, Short))
		Me.ip1.SetIndex(_ip1_6, CType(6, Short))
		Me.ip1.SetIndex(_ip1_5, CType(5, Short))
		Me.ip1.SetIndex(_ip1_4, CType(4, Short))
		Me.ip1.SetIndex(_ip1_3, CType(3, Short))
		Me.ip1.SetIndex(_ip1_2, CType(2, Short))
		Me.ip1.SetIndex(_ip1_1, CType(1, Short))
		Me.ip1.SetIndex(_ip1_8, CType(8, Short))
		Me.op1.SetIndex(_op1_7, CType(7, Short))
		Me.op1.SetIndex(_op1_6, CType(6, Short))
		Me.op1.SetIndex(_op1_5, CType(5, Short))
		Me.op1.SetIndex(_op1_4, CType(4, Short))
		Me.op1.SetIndex(_op1_3, CType(3, Short))
		Me.op1.SetIndex(_op1_2, CType(2, Short))
		Me.op1.SetIndex(_op1_1, CType(1, Short))
		CType(Me.op1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ip1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.c1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.b1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.a1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
