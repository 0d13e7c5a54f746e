Option Strict Off
Option Explicit On

Friend Class IntpArcDialog
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' Setting stays off until the dialog closes, so a second click can't start another move.
		Command1.Enabled = False
		x = Val(eXPoint.Text)
		y = Val(eYPoint.Text)
		Radius = Val(eRadius.Text)
		direction = SelectDir.SelectedIndex
		speed = Val(eSpeed.Text)
		' Plane is kept 1-based, so Load subtracts 1 to restore the index.
		plane = SelectPlane.SelectedIndex + 1
		
		MSTEP3_INTP_ARC02(CARD1, plane, x, y, Radius, direction, speed, 0)
		' Polls until MSTEP3_INTP_STOP returns 0, while DoEvents keeps the form responsive.
		Do 
			Application.DoEvents()
		Loop While MSTEP3_INTP_STOP() <> 0
		Close()
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Close()
	End Sub
	
	
	''' <summary>
	''' Fills the fields from the stored values as the dialog opens.
	''' </summary>
	Private Sub IntpArcDialog_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		eXPoint.Text = Str(x)
		eYPoint.Text = Str(y)
		eRadius.Text = Str(Radius)
		SelectDir.SelectedIndex = direction
		eSpeed.Text = Str(speed)
		SelectPlane.SelectedIndex = plane - 1
	End Sub
End Class
