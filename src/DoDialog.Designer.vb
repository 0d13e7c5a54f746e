<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class DoDialog
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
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
	Public WithEvents _Do1_7 As System.Windows.Forms.CheckBox
	Public WithEvents _Do1_6 As System.Windows.Forms.CheckBox
	Public WithEvents _Do1_5 As System.Windows.Forms.CheckBox
	Public WithEvents _Do1_4 As System.Windows.Forms.CheckBox
	Public WithEvents _Do1_3 As System.Windows.Forms.CheckBox
	Public WithEvents _Do1_2 As System.Windows.Forms.CheckBox
	Public WithEvents _Do1_1 As System.Windows.Forms.CheckBox
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Do1 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DoDialog))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._Do1_7 = New System.Windows.Forms.CheckBox
		Me._Do1_6 = New System.Windows.Forms.CheckBox
		Me._Do1_5 = New System.Windows.Forms.CheckBox
		Me._Do1_4 = New System.Windows.Forms.CheckBox
		Me._Do1_3 = New System.Windows.Forms.CheckBox
		Me._Do1_2 = New System.Windows.Forms.CheckBox
		Me._Do1_1 = New System.Windows.Forms.CheckBox
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me.Label1 = New System.Windows.Forms.Label
		Me.Do1 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		CType(Me.Do1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "DoDialog"
		Me.ClientSize = New System.Drawing.Size(228, 170)
		Me.Location = New System.Drawing.Point(12, 154)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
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
		Me.Name = "DoDialog"
		Me._Do1_7.Text = "DO7"
		Me._Do1_7.Size = New System.Drawing.Size(49, 17)
		Me._Do1_7.Location = New System.Drawing.Point(32, 136)
		Me._Do1_7.TabIndex = 8
		Me._Do1_7.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Do1_7.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._Do1_7.BackColor = System.Drawing.SystemColors.Control
		Me._Do1_7.CausesValidation = True
		Me._Do1_7.Enabled = True
		Me._Do1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Do1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Do1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Do1_7.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Do1_7.TabStop = True
		Me._Do1_7.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._Do1_7.Visible = True
		Me._Do1_7.Name = "_Do1_7"
		Me._Do1_6.Text = "DO6"
		Me._Do1_6.Size = New System.Drawing.Size(49, 17)
		Me._Do1_6.Location = New System.Drawing.Point(32, 120)
		Me._Do1_6.TabIndex = 7
		Me._Do1_6.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Do1_6.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._Do1_6.BackColor = System.Drawing.SystemColors.Control
		Me._Do1_6.CausesValidation = True
		Me._Do1_6.Enabled = True
		Me._Do1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Do1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Do1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Do1_6.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Do1_6.TabStop = True
		Me._Do1_6.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._Do1_6.Visible = True
		Me._Do1_6.Name = "_Do1_6"
		Me._Do1_5.Text = "DO5"
		Me._Do1_5.Size = New System.Drawing.Size(49, 17)
		Me._Do1_5.Location = New System.Drawing.Point(32, 104)
		Me._Do1_5.TabIndex = 6
		Me._Do1_5.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Do1_5.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._Do1_5.BackColor = System.Drawing.SystemColors.Control
		Me._Do1_5.CausesValidation = True
		Me._Do1_5.Enabled = True
		Me._Do1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Do1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Do1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Do1_5.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Do1_5.TabStop = True
		Me._Do1_5.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._Do1_5.Visible = True
		Me._Do1_5.Name = "_Do1_5"
		Me._Do1_4.Text = "DO4"
		Me._Do1_4.Size = New System.Drawing.Size(49, 17)
		Me._Do1_4.Location = New System.Drawing.Point(32, 80)
		Me._Do1_4.TabIndex = 5
		Me._Do1_4.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Do1_4.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._Do1_4.BackColor = System.Drawing.SystemColors.Control
		Me._Do1_4.CausesValidation = True
		Me._Do1_4.Enabled = True
		Me._Do1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Do1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Do1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Do1_4.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Do1_4.TabStop = True
		Me._Do1_4.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._Do1_4.Visible = True
		Me._Do1_4.Name = "_Do1_4"
		Me._Do1_3.Text = "DO3"
		Me._Do1_3.Size = New System.Drawing.Size(49, 17)
		Me._Do1_3.Location = New System.Drawing.Point(32, 64)
		Me._Do1_3.TabIndex = 4
		Me._Do1_3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Do1_3.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._Do1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Do1_3.CausesValidation = True
		Me._Do1_3.Enabled = True
		Me._Do1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Do1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Do1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Do1_3.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Do1_3.TabStop = True
		Me._Do1_3.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._Do1_3.Visible = True
		Me._Do1_3.Name = "_Do1_3"
		Me._Do1_2.Text = "DO2"
		Me._Do1_2.Size = New System.Drawing.Size(49, 17)
		Me._Do1_2.Location = New System.Drawing.Point(32, 48)
		Me._Do1_2.TabIndex = 3
		Me._Do1_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Do1_2.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._Do1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Do1_2.CausesValidation = True
		Me._Do1_2.Enabled = True
		Me._Do1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Do1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Do1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Do1_2.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Do1_2.TabStop = True
		Me._Do1_2.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._Do1_2.Visible = True
		Me._Do1_2.Name = "_Do1_2"
		Me._Do1_1.Text = "DO1"
		Me._Do1_1.Size = New System.Drawing.Size(49, 17)
		Me._Do1_1.Location = New System.Drawing.Point(32, 32)
		Me._Do1_1.TabIndex = 2
		Me._Do1_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Do1_1.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._Do1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Do1_1.CausesValidation = True
		Me._Do1_1.Enabled = True
		Me._Do1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Do1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Do1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Do1_1.Appearance = System.Windows.Forms.Appearance.Normal
		Me._Do1_1.TabStop = True
		Me._Do1_1.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._Do1_1.Visible = True
		Me._Do1_1.Name = "_Do1_1"
		Me.Command2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Command2.Text = "Cancel"
		Me.Command2.Size = New System.Drawing.Size(97, 25)
		Me.Command2.Location = New System.Drawing.Point(112, 72)
		Me.Command2.TabIndex = 1
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.CausesValidation = True
		Me.Command2.Enabled = True
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.TabStop = True
		Me.Command2.Name = "Command2"
		Me.Command1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Command1.Text = "Setting"
		Me.Command1.Size = New System.Drawing.Size(97, 25)
		Me.Command1.Location = New System.Drawing.Point(112, 40)
		Me.Command1.TabIndex = 0
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.CausesValidation = True
		Me.Command1.Enabled = True
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.TabStop = True
		Me.Command1.Name = "Command1"
		Me.Label1.Text = "Select Digital Output"
		Me.Label1.Size = New System.Drawing.Size(105, 17)
		Me.Label1.Location = New System.Drawing.Point(16, 8)
		Me.Label1.TabIndex = 9
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Enabled = True
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.UseMnemonic = True
		Me.Label1.Visible = True
		Me.Label1.AutoSize = False
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label1.Name = "Label1"
		Me.Controls.Add(_Do1_7)
		Me.Controls.Add(_Do1_6)
		Me.Controls.Add(_Do1_5)
		Me.Controls.Add(_Do1_4)
		Me.Controls.Add(_Do1_3)
		Me.Controls.Add(_Do1_2)
		Me.Controls.Add(_Do1_1)
		Me.Controls.Add(Command2)
		Me.Controls.Add(Command1)
		Me.Controls.Add(Label1)
		Me.Do1.SetIndex(_Do1_7, CType(7, Short))
		Me.Do1.SetIndex(_Do1_6, CType(6, Short))
		Me.Do1.SetIndex(_Do1_5, CType(5, Short))
		Me.Do1.SetIndex(_Do1_4, CType(4, Short))
		Me.Do1.SetIndex(_Do1_3, CType(3, Short))
		Me.Do1.SetIndex(_Do1_2, CType(2, Short))
		Me.Do1.SetIndex(_Do1_1, CType(1, Short))
		CType(Me.Do1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
