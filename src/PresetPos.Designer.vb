<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PresetPos
#Region "Windows フォーム デザイナ生成コード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents SelectAxis As System.Windows.Forms.ComboBox
	Public WithEvents eValue As System.Windows.Forms.TextBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	'メモ: 以下のプロシージャは、Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PresetPos))
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me.SelectAxis = New System.Windows.Forms.ComboBox
		Me.eValue = New System.Windows.Forms.TextBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Preset Position"
		Me.ClientSize = New System.Drawing.Size(258, 128)
		Me.Location = New System.Drawing.Point(88, 93)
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
		Me.Name = "PresetPos"
		Me.Command2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Command2.Text = "Cancel"
		Me.Command2.Size = New System.Drawing.Size(97, 25)
		Me.Command2.Location = New System.Drawing.Point(144, 72)
		Me.Command2.TabIndex = 3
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
		Me.Command1.Location = New System.Drawing.Point(144, 40)
		Me.Command1.TabIndex = 2
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.CausesValidation = True
		Me.Command1.Enabled = True
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.TabStop = True
		Me.Command1.Name = "Command1"
		Me.SelectAxis.Size = New System.Drawing.Size(105, 20)
		Me.SelectAxis.Location = New System.Drawing.Point(16, 40)
		Me.SelectAxis.Items.AddRange(New Object(){"X axis", "Y axis", "Z axis"})
		Me.SelectAxis.TabIndex = 1
		Me.SelectAxis.Text = "Combo1"
		Me.SelectAxis.BackColor = System.Drawing.SystemColors.Window
		Me.SelectAxis.CausesValidation = True
		Me.SelectAxis.Enabled = True
		Me.SelectAxis.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SelectAxis.IntegralHeight = True
		Me.SelectAxis.Cursor = System.Windows.Forms.Cursors.Default
		Me.SelectAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SelectAxis.Sorted = False
		Me.SelectAxis.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.SelectAxis.TabStop = True
		Me.SelectAxis.Visible = True
		Me.SelectAxis.Name = "SelectAxis"
		Me.eValue.AutoSize = False
		Me.eValue.Size = New System.Drawing.Size(89, 20)
		Me.eValue.Location = New System.Drawing.Point(16, 88)
		Me.eValue.TabIndex = 0
		Me.eValue.Text = "Text1"
		Me.eValue.AcceptsReturn = True
		Me.eValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.eValue.BackColor = System.Drawing.SystemColors.Window
		Me.eValue.CausesValidation = True
		Me.eValue.Enabled = True
		Me.eValue.ForeColor = System.Drawing.SystemColors.WindowText
		Me.eValue.HideSelection = True
		Me.eValue.ReadOnly = False
		Me.eValue.MaxLength = 0
		Me.eValue.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.eValue.Multiline = False
		Me.eValue.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.eValue.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.eValue.TabStop = True
		Me.eValue.Visible = True
		Me.eValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.eValue.Name = "eValue"
		Me.Label1.Text = "Select Axis to stop :"
		Me.Label1.Size = New System.Drawing.Size(105, 17)
		Me.Label1.Location = New System.Drawing.Point(16, 16)
		Me.Label1.TabIndex = 5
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
		Me.Label3.Text = "Preset Position"
		Me.Label3.Size = New System.Drawing.Size(81, 17)
		Me.Label3.Location = New System.Drawing.Point(16, 72)
		Me.Label3.TabIndex = 4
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
		Me.Controls.Add(Command2)
		Me.Controls.Add(Command1)
		Me.Controls.Add(SelectAxis)
		Me.Controls.Add(eValue)
		Me.Controls.Add(Label1)
		Me.Controls.Add(Label3)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
