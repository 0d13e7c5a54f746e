' Dialog that shows the shared axis, pulse and speed values on load, then writes the edited values
' back and issues a pulse move on CARD1 before closing.
Option Strict Off
Option Explicit On
Friend Class AxisPulse
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' The list index is zero-based and the axis number one-based, so index 0 gives axis 1.
        axis = SelectAxis.SelectedIndex + 1
        ' Val reads leading digits and gives 0 for non-numeric text.
        Pulse = Val(ePulse.Text)
        speed = Val(eSpeed.Text)
        mstep32.MSTEP3_PULSE_MOVE(CARD1, axis, Pulse, speed)
        Me.Close()
	End Sub
	
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        'close the input gui
        Me.Close()
	End Sub
	
	Private Sub AxisPulse_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Reverses the mapping used on confirm: axis 1 selects index 0.
        SelectAxis.SelectedIndex = axis - 1
        ePulse.Text = Str(Pulse)
        eSpeed.Text = Str(speed)
	End Sub
End Class
