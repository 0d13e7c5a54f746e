Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class Axis1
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
	Public WithEvents SelectAxis As System.Windows.Forms.ComboBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.SelectAxis = New System.Windows.Forms.ComboBox
		Me.Command1 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.Label1 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Axis1(Stop)"
		Me.ClientSize = New System.Drawing.Size(262, 94)
		Me.Location = New System.Drawing.Point(448, 235)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Name = "Axis1"
		Me.Label1.Text = "Select Axis to Stop:"
		Me.Label1.Size = New System.Drawing.Size(137, 17)
		Me.Label1.Location = New System.Drawing.Point(8, 16)
		Me.Label1.TabIndex = 3
		Me.Label1.Name = "Label1"
		Me.SelectAxis.Size = New System.Drawing.Size(105, 20)
		Me.SelectAxis.Location = New System.Drawing.Point(8, 40)
		Me.SelectAxis.Items.AddRange(New Object(){"X axis", "Y axis", "Z axis"})
		Me.SelectAxis.TabIndex = 0
		Me.SelectAxis.Text = "Combo1"
		Me.SelectAxis.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.SelectAxis.Name = "SelectAxis"
		Me.Command1.Text = "Setting"
		Me.Command1.Size = New System.Drawing.Size(97, 25)
		Me.Command1.Location = New System.Drawing.Point(152, 16)
		Me.Command1.TabIndex = 1
		Me.Command1.Name = "Command1"
		Me.Command2.Text = "Cancel"
		Me.Command2.Size = New System.Drawing.Size(97, 25)
		Me.Command2.Location = New System.Drawing.Point(152, 48)
		Me.Command2.TabIndex = 2
		Me.Command2.Name = "Command2"
		Me.Controls.Add(Label1)
		Me.Controls.Add(SelectAxis)
		Me.Controls.Add(Command1)
		Me.Controls.Add(Command2)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
