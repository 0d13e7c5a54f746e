Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class IntpCircleDialog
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
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents SelectDir As System.Windows.Forms.ComboBox
	Public WithEvents eSpeed As System.Windows.Forms.TextBox
	Public WithEvents eYCenter As System.Windows.Forms.TextBox
	Public WithEvents eXCenter As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(IntpCircleDialog))
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.SelectPlane = New System.Windows.Forms.ComboBox
        Me.Command2 = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me.SelectDir = New System.Windows.Forms.ComboBox
        Me.eSpeed = New System.Windows.Forms.TextBox
        Me.eYCenter = New System.Windows.Forms.TextBox
        Me.eXCenter = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        '
        'IntpCircleDialog
        '
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "IntpCircleDialog"
        Me.ClientSize = New System.Drawing.Size(228, 200)
        Me.Location = New System.Drawing.Point(38, 150)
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
        Me.Name = "IntpCircleDialog"
        '
        'SelectPlane
        '
        Me.SelectPlane.Size = New System.Drawing.Size(89, 20)
        Me.SelectPlane.Location = New System.Drawing.Point(120, 120)
        Me.SelectPlane.Items.AddRange(New Object() {"X-Y Plane", "X-Z Plane", "Y-Z Plane"})
        Me.SelectPlane.TabIndex = 10
        Me.SelectPlane.Text = "Combo1"
        Me.SelectPlane.BackColor = System.Drawing.SystemColors.Window
        Me.SelectPlane.CausesValidation = True
        Me.SelectPlane.Enabled = True
        Me.SelectPlane.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SelectPlane.IntegralHeight = True
        Me.SelectPlane.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelectPlane.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelectPlane.Sorted = False
        Me.SelectPlane.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectPlane.TabStop = True
        Me.SelectPlane.Visible = True
        Me.SelectPlane.Name = "SelectPlane"
        '
        'Command2
        '
        Me.Command2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command2.Text = "Cancel"
        Me.Command2.Size = New System.Drawing.Size(97, 25)
        Me.Command2.Location = New System.Drawing.Point(120, 56)
        Me.Command2.TabIndex = 9
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.CausesValidation = True
        Me.Command2.Enabled = True
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.TabStop = True
        Me.Command2.Name = "Command2"
        '
        'Command1
        '
        Me.Command1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command1.Text = "Setting"
        Me.Command1.Size = New System.Drawing.Size(97, 25)
        Me.Command1.Location = New System.Drawing.Point(120, 24)
        Me.Command1.TabIndex = 8
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.CausesValidation = True
        Me.Command1.Enabled = True
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.TabStop = True
        Me.Command1.Name = "Command1"
        '
        'SelectDir
        '
        Me.SelectDir.Size = New System.Drawing.Size(89, 20)
        Me.SelectDir.Location = New System.Drawing.Point(8, 120)
        Me.SelectDir.Items.AddRange(New Object() {"CW", "CCW"})
        Me.SelectDir.TabIndex = 6
        Me.SelectDir.Text = "Combo1"
        Me.SelectDir.BackColor = System.Drawing.SystemColors.Window
        Me.SelectDir.CausesValidation = True
        Me.SelectDir.Enabled = True
        Me.SelectDir.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SelectDir.IntegralHeight = True
        Me.SelectDir.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelectDir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelectDir.Sorted = False
        Me.SelectDir.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectDir.TabStop = True
        Me.SelectDir.Visible = True
        Me.SelectDir.Name = "SelectDir"
        '
        'eSpeed
        '
        Me.eSpeed.AutoSize = False
        Me.eSpeed.Size = New System.Drawing.Size(89, 20)
        Me.eSpeed.Location = New System.Drawing.Point(8, 168)
        Me.eSpeed.TabIndex = 4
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
        Me.eSpeed.MultiLine = False
        Me.eSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.eSpeed.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.eSpeed.TabStop = True
        Me.eSpeed.Visible = True
        Me.eSpeed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eSpeed.Name = "eSpeed"
        '
        'eYCenter
        '
        Me.eYCenter.AutoSize = False
        Me.eYCenter.Size = New System.Drawing.Size(89, 20)
        Me.eYCenter.Location = New System.Drawing.Point(8, 72)
        Me.eYCenter.TabIndex = 2
        Me.eYCenter.Text = "Text1"
        Me.eYCenter.AcceptsReturn = True
        Me.eYCenter.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.eYCenter.BackColor = System.Drawing.SystemColors.Window
        Me.eYCenter.CausesValidation = True
        Me.eYCenter.Enabled = True
        Me.eYCenter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.eYCenter.HideSelection = True
        Me.eYCenter.ReadOnly = False
        Me.eYCenter.MaxLength = 0
        Me.eYCenter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.eYCenter.MultiLine = False
        Me.eYCenter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.eYCenter.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.eYCenter.TabStop = True
        Me.eYCenter.Visible = True
        Me.eYCenter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eYCenter.Name = "eYCenter"
        '
        'eXCenter
        '
        Me.eXCenter.AutoSize = False
        Me.eXCenter.Size = New System.Drawing.Size(89, 20)
        Me.eXCenter.Location = New System.Drawing.Point(8, 24)
        Me.eXCenter.TabIndex = 0
        Me.eXCenter.Text = "Text1"
        Me.eXCenter.AcceptsReturn = True
        Me.eXCenter.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.eXCenter.BackColor = System.Drawing.SystemColors.Window
        Me.eXCenter.CausesValidation = True
        Me.eXCenter.Enabled = True
        Me.eXCenter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.eXCenter.HideSelection = True
        Me.eXCenter.ReadOnly = False
        Me.eXCenter.MaxLength = 0
        Me.eXCenter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.eXCenter.MultiLine = False
        Me.eXCenter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.eXCenter.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.eXCenter.TabStop = True
        Me.eXCenter.Visible = True
        Me.eXCenter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eXCenter.Name = "eXCenter"
        '
        'Label5
        '
        Me.Label5.Text = "Select Plane"
        Me.Label5.Size = New System.Drawing.Size(97, 17)
        Me.Label5.Location = New System.Drawing.Point(120, 104)
        Me.Label5.TabIndex = 11
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Enabled = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.UseMnemonic = True
        Me.Label5.Visible = True
        Me.Label5.AutoSize = False
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label5.Name = "Label5"
        '
        'Label4
        '
        Me.Label4.Text = "Select Direction"
        Me.Label4.Size = New System.Drawing.Size(97, 17)
        Me.Label4.Location = New System.Drawing.Point(8, 104)
        Me.Label4.TabIndex = 7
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
        '
        'Label3
        '
        Me.Label3.Text = "Speed 0 ~ 2040"
        Me.Label3.Size = New System.Drawing.Size(81, 17)
        Me.Label3.Location = New System.Drawing.Point(8, 152)
        Me.Label3.TabIndex = 5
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
        '
        'Label1
        '
        Me.Label1.Text = "Y Center"
        Me.Label1.Size = New System.Drawing.Size(81, 17)
        Me.Label1.Location = New System.Drawing.Point(8, 56)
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
        '
        'Label2
        '
        Me.Label2.Text = "X Center"
        Me.Label2.Size = New System.Drawing.Size(81, 17)
        Me.Label2.Location = New System.Drawing.Point(8, 8)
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
        Me.Controls.Add(Command2)
        Me.Controls.Add(Command1)
        Me.Controls.Add(SelectDir)
        Me.Controls.Add(eSpeed)
        Me.Controls.Add(eYCenter)
        Me.Controls.Add(eXCenter)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label2)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region
End Class
