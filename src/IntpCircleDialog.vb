Option Strict Off
Option Explicit On
Friend Class IntpCircleDialog
	Inherits System.Windows.Forms.Form
	
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' Setting stays off until the dialog closes, so a second click can't start another move.
		Command1.Enabled = False
		' Val gives 0 for non-numeric text.
		x = Val(eXCenter.Text)
		y = Val(eYCenter.Text)
		direction = SelectDir.SelectedIndex
		speed = Val(eSpeed.Text)
		' Plane is stored one-based: index 0 (X-Y Plane) becomes 1, and Load subtracts one
		' back.
		plane = SelectPlane.SelectedIndex + 1
		
		Call MSTEP3_INTP_CIRCLE02(CARD1, plane, x, y, direction, speed, 0)
		
		' DoEvents keeps the form responsive while polling until MSTEP3_INTP_STOP returns False.
		Do
			System.Windows.Forms.Application.DoEvents()
		Loop While MSTEP3_INTP_STOP()
		
		Me.Close()
	End Sub
	
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub
	
	
	Private Sub IntpCircleDialog_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		eXCenter.Text = Str(x)
		eYCenter.Text = Str(y)
		SelectDir.SelectedIndex = direction
		eSpeed.Text = Str(speed)
		SelectPlane.SelectedIndex = plane - 1
	End Sub
End Class
