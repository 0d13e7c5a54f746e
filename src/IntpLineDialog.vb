Option Strict Off
Option Explicit On 
Partial Friend Class IntpLineDialog
	Inherits System.Windows.Forms.Form
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

		' Setting stays off until the dialog closes, so a second click can't start another move.
		Command1.Enabled = False
		x = Val(eXPulse.Text)
		y = Val(eYPulse.Text)
		speed = Val(eSpeed.Text)
		plane = SelectPlane.SelectedIndex + 1
		
		MSTEP3_INTP_LINE02(CARD1, plane, x, y, speed, 0)
		
		' Polls until the card reports zero, pumping messages so the dialog keeps repainting
		' meanwhile.
		Do
			System.Windows.Forms.Application.DoEvents()
		Loop While MSTEP3_INTP_STOP() <> 0
		Me.Close()
		
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		
		Me.Close()
	End Sub
	

	Private Sub IntpLineDialog_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		eXPulse.Text = Str(x)
		eYPulse.Text = Str(y)
		eSpeed.Text = Str(speed)
		
		' Plane is stored one-based, so a plane of 0 gives index -1, which leaves no plane
		' selected.
		SelectPlane.SelectedIndex = plane - 1
		
	End Sub
End Class
