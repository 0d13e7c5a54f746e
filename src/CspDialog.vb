' Starts a constant-speed move: Load shows the shared axis, direction and speed values, and
' Command1 stores the edited values back before issuing the move on CARD1.
Option Strict Off
Option Explicit On
Partial Friend Class CspDialog
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Axis numbers start at 1, so list index 0 means axis 1.
        axis = SelectAxis.SelectedIndex + 1
        direction = SelectDir.SelectedIndex

        ' Val yields 0 for text not starting with a number.
        speed = Val(eSpeed.Text)

        MSTEP3_CONSTANT_SPEED(CARD1, axis, direction, speed)

        Me.Close()

	End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Me.Close()
    End Sub

    Private Sub CspDialog_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load


        SelectAxis.SelectedIndex = axis - 1
        SelectDir.SelectedIndex = direction
        eSpeed.Text = Str(speed)
    End Sub
End Class
