Option Strict Off
Option Explicit On
''' <summary>
''' Same axis dialog as Axis2, but Command1 calls MSTEP3_BACK_HOME01 with CARD1, the chosen axis and
''' only cp1.Home_speed.
''' </summary>
Friend Class Axis201
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' Writes the choice back to axis before the call, so the next opening preselects it.
		axis = SelectAxis.SelectedIndex + 1
		MSTEP3_BACK_HOME01(CARD1, axis, cp1.Home_speed)
		Me.Close()
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub
	
	Private Sub Axis201_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Turns the one-based axis back into a list index.
		SelectAxis.SelectedIndex = axis - 1
	End Sub
End Class
