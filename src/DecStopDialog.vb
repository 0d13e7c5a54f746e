' Decelerates one axis to a stop: Load preselects the shared axis value, and Command1 stores the
' chosen axis before stopping it on CARD1.
Option Strict Off
Option Explicit On
Partial Friend Class DecStopDialog
	Inherits System.Windows.Forms.Form

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        axis = SelectAxis.SelectedIndex + 1


        MSTEP3_DEC_STOP(CARD1, axis)

        Me.Close()
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
          Me.Close()
    End Sub

    Private Sub DecStopDialog_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load


        ' Reverses the +1 mapping used when the axis is stored.
        SelectAxis.SelectedIndex = axis - 1

    End Sub
End Class
