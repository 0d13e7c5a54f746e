Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Friend Partial Class IntpArcDialog
	Inherits System.Windows.Forms.Form
	'Windows Form Designer generated code 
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
	Public WithEvents eRadius As System.Windows.Forms.TextBox
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents SelectDir As System.Windows.Forms.ComboBox
	Public WithEvents eSpeed As System.Windows.Forms.TextBox
	Public WithEvents eYPoint As System.Windows.Forms.TextBox
	Public WithEvents eXPoint As System.Windows.Forms.TextBox
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(IntpArcDialog))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.SelectPlane = New System.Windows.Forms.ComboBox()
        Me.eRadius = New System.Windows.Forms.TextBox()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.SelectDir = New System.Windows.Forms.ComboBox()
        Me.eSpeed = New System.Windows.Forms.TextBox()
        Me.eYPoint = New System.Windows.Forms.TextBox()
        Me.eXPoint = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        '
        'SelectPlane
        '
        Me.SelectPlane.BackColor = System.Drawing.SystemColors.Window
        Me.SelectPlane.CausesValidation = True
        Me.SelectPlane.Enabled = True
        Me.SelectPlane.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SelectPlane.Items.AddRange(New Object() {"X-Y Plane", "X-Z Plane", "Y-Z Plane"})
        Me.SelectPlane.Location = New System.Drawing.Point(112, 176)
        Me.SelectPlane.IntegralHeight = True
        Me.SelectPlane.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelectPlane.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelectPlane.Sorted = False
        Me.SelectPlane.Size = New System.Drawing.Size(89, 20)
        Me.SelectPlane.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectPlane.TabIndex = 12
        Me.SelectPlane.TabStop = True
        Me.SelectPlane.Text = "Combo1"
        Me.SelectPlane.Visible = True
        Me.SelectPlane.Name = "SelectPlane"
        '
        'eRadius
        '
        Me.eRadius.AutoSize = False
        Me.eRadius.AcceptsReturn = True
        Me.eRadius.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.eRadius.BackColor = System.Drawing.SystemColors.Window
        Me.eRadius.CausesValidation = True
        Me.eRadius.Enabled = True
        Me.eRadius.ForeColor = System.Drawing.SystemColors.WindowText
        Me.eRadius.HideSelection = True
        Me.eRadius.ReadOnly = False
        Me.eRadius.MaxLength = 0
        Me.eRadius.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.eRadius.MultiLine = False
        Me.eRadius.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.eRadius.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.eRadius.Size = New System.Drawing.Size(89, 20)
        Me.eRadius.Location = New System.Drawing.Point(8, 120)
        Me.eRadius.TabIndex = 10
        Me.eRadius.Text = "Text1"
        Me.eRadius.TabStop = True
        Me.eRadius.Visible = True
        Me.eRadius.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eRadius.Name = "eRadius"
        '
        'Command2
        '
        Me.Command2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command2.Text = "Cancel"
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.CausesValidation = True
        Me.Command2.Enabled = True
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(97, 25)
        Me.Command2.Location = New System.Drawing.Point(120, 56)
        Me.Command2.TabIndex = 9
        Me.Command2.TabStop = True
        Me.Command2.Name = "Command2"
        '
        'Command1
        '
        Me.Command1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command1.Text = "Setting"
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.CausesValidation = True
        Me.Command1.Enabled = True
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(97, 25)
        Me.Command1.Location = New System.Drawing.Point(120, 24)
        Me.Command1.TabIndex = 8
        Me.Command1.TabStop = True
        Me.Command1.Name = "Command1"
        '
        'SelectDir
        '
        Me.SelectDir.BackColor = System.Drawing.SystemColors.Window
        Me.SelectDir.CausesValidation = True
        Me.SelectDir.Enabled = True
        Me.SelectDir.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SelectDir.Items.AddRange(New Object() {"CW", "CCW"})
        Me.SelectDir.Location = New System.Drawing.Point(8, 176)
        Me.SelectDir.IntegralHeight = True
        Me.SelectDir.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelectDir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelectDir.Sorted = False
        Me.SelectDir.Size = New System.Drawing.Size(89, 20)
        Me.SelectDir.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectDir.TabIndex = 6
        Me.SelectDir.TabStop = True
        Me.SelectDir.Text = "Combo1"
        Me.SelectDir.Visible = True
        Me.SelectDir.Name = "SelectDir"
        '
        'eSpeed
        '
        Me.eSpeed.AutoSize = False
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
        Me.eSpeed.Size = New System.Drawing.Size(89, 20)
        Me.eSpeed.Location = New System.Drawing.Point(8, 224)
        Me.eSpeed.TabIndex = 4
        Me.eSpeed.Text = "Text1"
        Me.eSpeed.TabStop = True
        Me.eSpeed.Visible = True
        Me.eSpeed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eSpeed.Name = "eSpeed"
        '
        'eYPoint
        '
        Me.eYPoint.AutoSize = False
        Me.eYPoint.AcceptsReturn = True
        Me.eYPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.eYPoint.BackColor = System.Drawing.SystemColors.Window
        Me.eYPoint.CausesValidation = True
        Me.eYPoint.Enabled = True
        Me.eYPoint.ForeColor = System.Drawing.SystemColors.WindowText
        Me.eYPoint.HideSelection = True
        Me.eYPoint.ReadOnly = False
        Me.eYPoint.MaxLength = 0
        Me.eYPoint.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.eYPoint.MultiLine = False
        Me.eYPoint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.eYPoint.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.eYPoint.Size = New System.Drawing.Size(89, 20)
        Me.eYPoint.Location = New System.Drawing.Point(8, 72)
        Me.eYPoint.TabIndex = 2
        Me.eYPoint.Text = "Text1"
        Me.eYPoint.TabStop = True
        Me.eYPoint.Visible = True
        Me.eYPoint.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eYPoint.Name = "eYPoint"
        '
        'eXPoint
        '
        Me.eXPoint.AutoSize = False
        Me.eXPoint.AcceptsReturn = True
        Me.eXPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.eXPoint.BackColor = System.Drawing.SystemColors.Window
        Me.eXPoint.CausesValidation = True
        Me.eXPoint.Enabled = True
        Me.eXPoint.ForeColor = System.Drawing.SystemColors.WindowText
        Me.eXPoint.HideSelection = True
        Me.eXPoint.ReadOnly = False
        Me.eXPoint.MaxLength = 0
        Me.eXPoint.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.eXPoint.MultiLine = False
        Me.eXPoint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.eXPoint.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.eXPoint.Size = New System.Drawing.Size(89, 20)
        Me.eXPoint.Location = New System.Drawing.Point(8, 24)
        Me.eXPoint.TabIndex = 0
        Me.eXPoint.Text = "Text1"
        Me.eXPoint.TabStop = True
        Me.eXPoint.Visible = True
        Me.eXPoint.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eXPoint.Name = "eXPoint"
        '
        'Label6
        '
        Me.Label6.Text = "Select Plane"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Enabled = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.UseMnemonic = True
        Me.Label6.Visible = True
        Me.Label6.AutoSize = False
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label6.Size = New System.Drawing.Size(97, 17)
        Me.Label6.Location = New System.Drawing.Point(112, 160)
        Me.Label6.TabIndex = 13
        Me.Label6.Name = "Label6"
        '
        'Label5
        '
        Me.Label5.Text = "Radius"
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
        Me.Label5.Size = New System.Drawing.Size(81, 17)
        Me.Label5.Location = New System.Drawing.Point(8, 104)
        Me.Label5.TabIndex = 11
        Me.Label5.Name = "Label5"
        '
        'Label4
        '
        Me.Label4.Text = "Select Direction"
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
        Me.Label4.Size = New System.Drawing.Size(97, 17)
        Me.Label4.Location = New System.Drawing.Point(8, 160)
        Me.Label4.TabIndex = 7
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        Me.Label3.Text = "Speed 0 ~ 2040"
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
        Me.Label3.Size = New System.Drawing.Size(81, 17)
        Me.Label3.Location = New System.Drawing.Point(8, 208)
        Me.Label3.TabIndex = 5
        Me.Label3.Name = "Label3"
        '
        'Label1
        '
        Me.Label1.Text = "Y End Pointer"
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
        Me.Label1.Size = New System.Drawing.Size(81, 17)
        Me.Label1.Location = New System.Drawing.Point(8, 56)
        Me.Label1.TabIndex = 3
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        Me.Label2.Text = "X End Pointer"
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
        Me.Label2.Size = New System.Drawing.Size(81, 17)
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.TabIndex = 1
        Me.Label2.Name = "Label2"
        '
        'IntpArcDialog
        '
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "IntpArcDialog"
        Me.ClientSize = New System.Drawing.Size(226, 257)
        Me.Location = New System.Drawing.Point(2, 108)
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
        Me.Name = "IntpArcDialog"
        Me.Controls.Add(SelectPlane)
        Me.Controls.Add(eRadius)
        Me.Controls.Add(Command2)
        Me.Controls.Add(Command1)
        Me.Controls.Add(SelectDir)
        Me.Controls.Add(eSpeed)
        Me.Controls.Add(eYPoint)
        Me.Controls.Add(eXPoint)
        Me.Controls.Add(Label6)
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
