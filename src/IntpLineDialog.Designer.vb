<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class IntpLineDialog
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
	Public WithEvents SelectPlane As System.Windows.Forms.ComboBox
	Public WithEvents eSpeed As System.Windows.Forms.TextBox
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents eYPulse As System.Windows.Forms.TextBox
	Public WithEvents eXPulse As System.Windows.Forms.TextBox
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(IntpLineDialog))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.SelectPlane = New System.Windows.Forms.ComboBox
		Me.eSpeed = New System.Windows.Forms.TextBox
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me.eYPulse = New System.Windows.Forms.TextBox
		Me.eXPulse = New System.Windows.Forms.TextBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'ToolTip1
		'
		Me.ToolTip1.Active = True
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "IntpLineDialog"
		Me.ClientSize = New System.Drawing.Size(236, 204)
		Me.Location = New System.Drawing.Point(158, 122)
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
		Me.Name = "IntpLineDialog"
		Me.SelectPlane.Size = New System.Drawing.Size(89, 20)
		Me.SelectPlane.Location = New System.Drawing.Point(128, 176)
		Me.SelectPlane.Items.AddRange(New Object(){"X-Y Plane", "X-Z Plane", "Y-Z Plane"})
		Me.SelectPlane.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.SelectPlane.TabIndex = 8
		Me.SelectPlane.BackColor = System.Drawing.SystemColors.Window
		Me.SelectPlane.CausesValidation = True
		Me.SelectPlane.Enabled = True
		Me.SelectPlane.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SelectPlane.IntegralHeight = True
		Me.SelectPlane.Cursor = System.Windows.Forms.Cursors.Default
		Me.SelectPlane.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SelectPlane.Sorted = False
		Me.SelectPlane.TabStop = True
		Me.SelectPlane.Visible = True
		Me.SelectPlane.Name = "SelectPlane"
		Me.eSpeed.AutoSize = False
		Me.eSpeed.Size = New System.Drawing.Size(89, 20)
		Me.eSpeed.Location = New System.Drawing.Point(16, 176)
		Me.eSpeed.TabIndex = 6
		Me.eSpeed.Text = "Text1"
		Me.eSpeed.AcceptsReturn = True
		Me.eSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.eSpeed.BackColor = System.Drawing.SystemColors.Window
		Me.eSpeed.CausesValidation = True
		Me.eSpeed.Enabled = True
		Me.eSpeed.ForeColor = System.Drawing.SystemColors.WindowText
		Me.eSpeed.HideSelection = True
		Me.eSpeed.ReadOnly = False
		Me.eSpeed.MaxLength = 0
		Me.eSpeed.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.eSpeed.Multiline = False
		Me.eSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.eSpeed.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.eSpeed.TabStop = True
		Me.eSpeed.Visible = True
		Me.eSpeed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.eSpeed.Name = "eSpeed"
		Me.Command2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Command2.Text = "Cancel"
		Me.Command2.Size = New System.Drawing.Size(97, 25)
		Me.Command2.Location = New System.Drawing.Point(120, 80)
		Me.Command2.TabIndex = 5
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
		Me.Command1.Location = New System.Drawing.Point(120, 48)
		Me.Command1.TabIndex = 4
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.CausesValidation = True
		Me.Command1.Enabled = True
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.TabStop = True
		Me.Command1.Name = "Command1"
		Me.eYPulse.AutoSize = False
		Me.eYPulse.Size = New System.Drawing.Size(89, 20)
		Me.eYPulse.Location = New System.Drawing.Point(16, 120)
		Me.eYPulse.TabIndex = 2
		Me.eYPulse.Text = "Text1"
		Me.eYPulse.AcceptsReturn = True
		Me.eYPulse.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.eYPulse.BackColor = System.Drawing.SystemColors.Window
		Me.eYPulse.CausesValidation = True
		Me.eYPulse.Enabled = True
		Me.eYPulse.ForeColor = System.Drawing.SystemColors.WindowText
		Me.eYPulse.HideSelection = True
		Me.eYPulse.ReadOnly = False
		Me.eYPulse.MaxLength = 0
		Me.eYPulse.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.eYPulse.Multiline = False
		Me.eYPulse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.eYPulse.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.eYPulse.TabStop = True
		Me.eYPulse.Visible = True
		Me.eYPulse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.eYPulse.Name = "eYPulse"
		Me.eXPulse.AutoSize = False
		Me.eXPulse.Size = New System.Drawing.Size(89, 20)
		Me.eXPulse.Location = New System.Drawing.Point(16, 48)
		Me.eXPulse.TabIndex = 0
		Me.eXPulse.Text = "Text1"
		Me.eXPulse.AcceptsReturn = True
		Me.eXPulse.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.eXPulse.BackColor = System.Drawing.SystemColors.Window
		Me.eXPulse.CausesValidation = True
		Me.eXPulse.Enabled = True
		Me.eXPulse.ForeColor = System.Drawing.SystemColors.WindowText
		Me.eXPulse.HideSelection = True
		Me.eXPulse.ReadOnly = False
		Me.eXPulse.MaxLength = 0
		Me.eXPulse.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.eXPulse.Multiline = False
		Me.eXPulse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.eXPulse.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.eXPulse.TabStop = True
		Me.eXPulse.Visible = True
		Me.eXPulse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.eXPulse.Name = "eXPulse"
		Me.Label4.Text = "Select Plane"
		Me.Label4.Size = New System.Drawing.Size(81, 17)
		Me.Label4.Location = New System.Drawing.Point(128, 160)
		Me.Label4.TabIndex = 9
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Enabled = True
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.UseMnemonic = True
		Me.Label4.Visible = True
		Me.Label4.AutoSize = False
		Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label4.Name = "Label4"
		Me.Label3.Text = "Speed 0 ~ 2040"
		Me.Label3.Size = New System.Drawing.Size(81, 17)
		Me.Label3.Location = New System.Drawing.Point(16, 160)
		Me.Label3.TabIndex = 7
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Enabled = True
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.UseMnemonic = True
		Me.Label3.Visible = True
		Me.Label3.AutoSize = False
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label3.Name = "Label3"
		Me.Label1.Text = "Input Y Pulse +/- 2^19"
		Me.Label1.Size = New System.Drawing.Size(81, 33)
		Me.Label1.Location = New System.Drawing.Point(16, 88)
		Me.Label1.TabIndex = 3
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
		Me.Label2.Text = "Input X Pulse +/- 2^19"
		Me.Label2.Size = New System.Drawing.Size(81, 33)
		Me.Label2.Location = New System.Drawing.Point(16, 16)
		Me.Label2.TabIndex = 1
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Enabled = True
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.UseMnemonic = True
		Me.Label2.Visible = True
		Me.Label2.AutoSize = False
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label2.Name = "Label2"
		Me.Controls.Add(SelectPlane)
		Me.Controls.Add(eSpeed)
		Me.Controls.Add(Command2)
		Me.Controls.Add(Command1)
		Me.Controls.Add(eYPulse)
		Me.Controls.Add(eXPulse)
		Me.Controls.Add(Label4)
		Me.Controls.Add(Label3)
		Me.Controls.Add(Label1)
		Me.Controls.Add(Label2)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
