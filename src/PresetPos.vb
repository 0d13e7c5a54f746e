' Dialog that presets one axis's position via MSTEP3_PRESET_POSITION on CARD1, reopening with the
' last axis and value chosen.
Option Strict Off
Option Explicit On
Friend Class PresetPos
	Inherits System.Windows.Forms.Form
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' List index is zero-based and axis numbers start at 1, so index 0 becomes axis 1.
        axis = SelectAxis.SelectedIndex + 1
		' Val yields 0 for non-numeric text.
		long_value = Val(eValue.Text)
        Call MSTEP3_PRESET_POSITION(CARD1, axis, long_value)
		Me.Close()
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub
	
	Private Sub PresetPos_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		'操作する軸を選択
        SelectAxis.SelectedIndex = axis - 1
        eValue.Text = Str(long_value)
	End Sub
End Class
