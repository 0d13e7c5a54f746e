''' <summary>
''' Dialog for editing the XPulse, YPulse and ZPulse values: on load it shows them as text, and
''' Command1 parses the boxes back into them and passes them to MSTEP3_INTP_PULSE for CARD1.
''' </summary>
Friend Class IntpPulseDialog
	Inherits System.Windows.Forms.Form
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Val reads only the leading number, so "12ab" gives 12 and empty or non-numeric text
        ' gives 0.
        XPulse = Val(eXPulse.Text)
        YPulse = Val(eYPulse.Text)
        ZPulse = Val(eZPulse.Text)
        Call MSTEP3_INTP_PULSE(CARD1, XPulse, YPulse, ZPulse)
        Me.Close()
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        ' Closes without changing the stored values or calling the card, so any edits are dropped.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the fields from the stored values as the dialog opens.
    ''' </summary>
    Private Sub IntpPulseDialog_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        eXPulse.Text = Str(XPulse)
        eYPulse.Text = Str(YPulse)
        eZPulse.Text = Str(ZPulse)
    End Sub

End Class
