' Shows the shared XPulse, YPulse, ZPulse and speed values from Module1 when the dialog opens and
' writes the edited values back to them on OK. It then starts a three-axis interpolated move on
' CARD1 and keeps the dialog open until MSTEP3_INTP_STOP returns zero.
Option Strict Off
Option Explicit On
Friend Class INTPxyzDialog
    Inherits System.Windows.Forms.Form
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Setting stays off until the dialog closes, so a second click can't start another move.
        Command1.Enabled = False
        ' Val reads only the leading number, so "12ab" gives 12 and text without digits gives 0;
        ' that value is still sent to the card.
        speed = Val(eSpeed.Text)
        XPulse = Val(eXPulse.Text)
        YPulse = Val(eYPulse.Text)
        ZPulse = Val(eZPulse.Text)
        mstep32.MSTEP3_INTP_XYZ02(CARD1, XPulse, YPulse, ZPulse, speed, 0)

        'Wait For stable
        Do
            ' DoEvents keeps the form painting while this loop polls continuously.
            System.Windows.Forms.Application.DoEvents()
        Loop While mstep32.MSTEP3_INTP_STOP() <> 0
        Me.Close()
    End Sub
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Me.Close()
    End Sub
    Private Sub INTPxyzDialog_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Str puts a leading space before non-negative numbers, so 500 shows as " 500", which Val
        ' reads back as 500.
        eXPulse.Text = Str(XPulse)
        eYPulse.Text = Str(YPulse)
        eZPulse.Text = Str(ZPulse)
        eSpeed.Text = Str(speed)
    End Sub
End Class
