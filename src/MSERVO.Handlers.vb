' Provides a Windows Forms control panel for a three-axis motion card through the MSTEP3 library,
' with the shared record cp1 holding both the settings and the last status read. Load fills cp1
' with defaults, registers the card, sends the settings with set_parameter and shows them in the
' form's boxes and lists. Timer1 then polls the card into cp1 and repaints the lamps, mode labels
' and counters, while Uparameter copies edited boxes back into cp1 and sends them again. Buttons
' that open motion dialogs first check that all three axes report stopped. FormClosed resets the
' card and ends the library only if registration found a card.
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class MSERVO
    Inherits System.Windows.Forms.Form

    Private Sub BackHome_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BackHome.Click
        ' A zero from any of the three stop queries is treated as a moving axis. VB's Or does not
        ' short-circuit, so all three queries run on every click.
        If (MSTEP3_IS_X_STOP(CARD1) = 0 Or MSTEP3_IS_Y_STOP(CARD1) = 0 Or MSTEP3_IS_Z_STOP(CARD1) = 0) Then
            MsgBox("Motor's rotating, can't execute this command")
        Else
            ' Show opens the dialog without blocking, so the stopped check holds only at the
            ' moment it opens.
            Axis2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Works like BackHome_Click but opens Axis201 instead of Axis2.
    ''' </summary>
    Private Sub BackHome01_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BackHome01.Click
        If (MSTEP3_IS_X_STOP(CARD1) = 0 Or MSTEP3_IS_Y_STOP(CARD1) = 0 Or MSTEP3_IS_Z_STOP(CARD1) = 0) Then
            MsgBox("Motor's rotating, can't execute this command")
        Else
            Axis201.Show()
        End If
    End Sub

    ''' <summary>
    ''' Csp, DecStop and Do1 open their dialogs without the axes-stopped check used by the motion
    ''' buttons.
    ''' </summary>
    Private Sub Csp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Csp.Click
        CspDialog.Show()
    End Sub

    Private Sub DecStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DecStop.Click
        DecStopDialog.Show()
    End Sub

    Private Sub Do1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Do1.Click
        DoDialog.Show()
    End Sub

    Private Sub MSERVO_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        cp1.Address = 0
        cp1.DDA = 10
        cp1.AD = 5
        cp1.LSP = 5
        cp1.HSP = 150
        cp1.Home_speed = 10 'set BACK home search speed
        cp1.Search_speed = 2 'the speed after turn home-in
        cp1.Arc_speed = 50
        ' &H4C is the code Timer1 assigns for list index 1 (CW/CCW output, AB Phase encoder),
        ' which is why the mode lists start at index 1 below.
        cp1.X_mode = &H4C
        cp1.X_dir = NORMAL_DIR
        cp1.X_son = cON
        cp1.Y_mode = &H4C
        cp1.Y_dir = REVERSE_DIR
        cp1.Y_son = cON
        cp1.Z_mode = &H4C
        cp1.Z_dir = NORMAL_DIR
        cp1.Z_son = cON
        ' The library is initialized before the card is registered at cp1.Address. The result goes
        ' into cp1.Exist, which Timer1 and FormClosed test before touching the card.
        Call MSTEP3_INITIAL()
        cp1.Exist = MSTEP3_REGISTRATION(CARD1, cp1.Address)
        If cp1.Exist = 0 Then
            MsgBox("There no PISO-PS300 card at address: 0")
            Call MSTEP3_END()
        Else
            ' Parameters are sent only once registration has succeeded and every cp1 field above
            ' is filled.
            Call set_parameter()
            ' The shared working values start from X axis, clockwise, the XY plane and zero
            ' counts.
            axis = X_axis 'initial parameter var
            direction = CW
            plane = XY_plane
            Pulse = 0
            x = 0
            y = 0
            Radius = 0
            XPulse = 0
            YPulse = 0
            speed = 0
            ivalue = 0
            long_value = 0
            ' Str puts a leading space before positive numbers. Val ignores it when Uparameter
            ' reads the boxes back, so 150 shows as " 150" and returns as 150.
            pAddress.Text = Str(cp1.Address)
            pDDA.Text = Str(cp1.DDA)
            pAD.Text = Str(cp1.AD)
            pLSP.Text = Str(cp1.LSP)
            pHSP.Text = Str(cp1.HSP)
            pHomeSpd.Text = Str(cp1.Home_speed)
            pSearchSpd.Text = Str(cp1.Search_speed)
            pArcSpd.Text = Str(cp1.Arc_speed)
            ' Timer1 overwrites each mode byte from these lists on every tick. If the default mode
            ' above changes, these indexes must change with it, or the first tick replaces it.
            pXmode.SelectedIndex = 1
            pYmode.SelectedIndex = 1
            pZmode.SelectedIndex = 1
            ' The direction and servo-on values are used directly as list positions, so
            ' NORMAL_DIR, REVERSE_DIR and cON must be valid indexes in those lists.
            pXdir.SelectedIndex = cp1.X_dir
            pYdir.SelectedIndex = cp1.Y_dir
            pZdir.SelectedIndex = cp1.Z_dir
            pXson.SelectedIndex = cp1.X_son
            pYson.SelectedIndex = cp1.Y_son
            pZson.SelectedIndex = cp1.Z_son
        End If
    End Sub

    Private Sub MSERVO_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The card is reset while the library is still open, and MSTEP3_END comes last. With no
        ' card, Load has already ended the library.
        If cp1.Exist = 0 Then Exit Sub
        Call MSTEP3_RESET_SYSTEM(CARD1)
        Call MSTEP3_END()
    End Sub

    Private Sub INTP_Xyz_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles INTP_Xyz.Click
        If (MSTEP3_IS_X_STOP(CARD1) = 0 Or MSTEP3_IS_Y_STOP(CARD1) = 0 Or MSTEP3_IS_Z_STOP(CARD1) = 0) Then
            MsgBox("Motor's rotating, can't execute this command")
        Else
            INTPxyzDialog.Show()
        End If
    End Sub

    Private Sub IntpArc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntpArc.Click
        If (MSTEP3_IS_X_STOP(CARD1) = 0 Or MSTEP3_IS_Y_STOP(CARD1) = 0 Or MSTEP3_IS_Z_STOP(CARD1) = 0) Then
            MsgBox("Motor's rotating, can't execute this command")
        Else
            IntpArcDialog.Show()
        End If
    End Sub

    Private Sub IntpCircle_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntpCircle.Click
        If (MSTEP3_IS_X_STOP(CARD1) = 0 Or MSTEP3_IS_Y_STOP(CARD1) = 0 Or MSTEP3_IS_Z_STOP(CARD1) = 0) Then
            MsgBox("Motor's rotating, can't execute this command")
        Else
            IntpCircleDialog.Show()
        End If
    End Sub

    Private Sub IntpLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntpLine.Click
        If (MSTEP3_IS_X_STOP(CARD1) = 0 Or MSTEP3_IS_Y_STOP(CARD1) = 0 Or MSTEP3_IS_Z_STOP(CARD1) = 0) Then
            MsgBox("Motor's rotating, can't execute this command")
        Else
            IntpLineDialog.Show()
        End If
    End Sub

    Private Sub IntpPulse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntpPulse.Click
        If (MSTEP3_IS_X_STOP(CARD1) = 0 Or MSTEP3_IS_Y_STOP(CARD1) = 0 Or MSTEP3_IS_Z_STOP(CARD1) = 0) Then
            MsgBox("Motor's rotating, can't execute this command")
        Else
            IntpPulseDialog.Show()
        End If
    End Sub

    Private Sub MT_Click()
        Call MSTEP3_INTP_LINE(CARD1, 5000, -5000, 1000) 'Draw a LINE with x = 5000, y = -5000, speed = 1000
        Call MSTEP3_WAIT_X(CARD1)
        Call MSTEP3_WAIT_Y(CARD1)
        Call MSTEP3_INTP_CIRCLE(CARD1, 5000, -5000, CW, 500)
        Call MSTEP3_WAIT_X(CARD1)
        Call MSTEP3_WAIT_Y(CARD1)
        Call MSTEP3_WAIT_Z(CARD1)
        Call MSTEP3_STOP_ALL(CARD1)
    End Sub

    Private Sub PresetPosition_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PresetPosition.Click
        PresetPos.Show()
    End Sub

    Private Sub PulseMove_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PulseMove.Click
        If (MSTEP3_IS_X_STOP(CARD1) = 0 Or MSTEP3_IS_Y_STOP(CARD1) = 0 Or MSTEP3_IS_Z_STOP(CARD1) = 0) Then
            MsgBox("Motor's rotating, can't execute this command")
        Else
            AxisPulse.Show()
        End If
    End Sub

    Private Sub ResetSystem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ResetSystem.Click
        ' After the reset, cp1 is sent again, so the card gets the current settings rather than
        ' whatever the reset leaves.
        Call MSTEP3_RESET_SYSTEM(CARD1)
        Call set_parameter()
    End Sub

    Private Sub StopAxis_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles StopAxis.Click
        Axis1.Show()
    End Sub

    Private Sub StopAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles StopAll.Click
        ' Stopping needs no stopped check and is sent at once to all axes.
        Call MSTEP3_STOP_ALL(CARD1)
    End Sub

    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        ' The first tick uses the designer's interval, and every tick after it comes 10 ms apart.
        Timer1.Interval = 10

        '-read card status------'------
        ' The card is only read when registration found a card, as Load ends the library
        ' otherwise. The cp1 fields then keep their previous values.
        If cp1.Exist = 1 Then
            cp1.Ip = MSTEP3_DI(CARD1)
            cp1.Msc = MSTEP3_MSC(CARD1)
            Call MSTEP3_GET_CARD(CARD1)
            cp1.Ls = MSTEP3_GET_LIMIT(CARD1)
            cp1.P1 = MSTEP3_GET_P1(CARD1)
            cp1.XC = MSTEP3_GET_XC(CARD1)
            cp1.XP = MSTEP3_GET_XP(CARD1)
            cp1.YC = MSTEP3_GET_YC(CARD1)
            cp1.YP = MSTEP3_GET_YP(CARD1)
            cp1.ZC = MSTEP3_GET_ZC(CARD1)
            cp1.ZP = MSTEP3_GET_ZP(CARD1)
        End If
        ' Lamp n tests bit 2^(n-1) of its status value, so ip1(4) tests mask 8. Inputs, Msc,
        ' limits and the low P1 bits go through checkL, and outputs, the high P1 bits and Exist go
        ' through checkH.
        Call Setlamp(ip1(1), checkL(cp1.Ip, 1))
        Call Setlamp(ip1(2), checkL(cp1.Ip, 2))
        Call Setlamp(ip1(3), checkL(cp1.Ip, 4))
        Call Setlamp(ip1(4), checkL(cp1.Ip, 8))
        Call Setlamp(ip1(5), checkL(cp1.Ip, 16))
        Call Setlamp(ip1(6), checkL(cp1.Ip, 32))
        Call Setlamp(ip1(7), checkL(cp1.Ip, 64))
        Call Setlamp(ip1(8), checkL(cp1.Ip, 128))
        ' cp1.Op is not read from the card in this tick, so the output lamps show whatever value
        ' cp1.Op holds.
        Call Setlamp(op1(1), checkH(cp1.Op, 1))
        Call Setlamp(op1(2), checkH(cp1.Op, 2))
        Call Setlamp(op1(3), checkH(cp1.Op, 4))
        Call Setlamp(op1(4), checkH(cp1.Op, 8))
        Call Setlamp(op1(5), checkH(cp1.Op, 16))
        Call Setlamp(op1(6), checkH(cp1.Op, 32))
        Call Setlamp(op1(7), checkH(cp1.Op, 64))
        Call Setlamp(a1(1), checkL(cp1.Msc, 1))
        Call Setlamp(a1(2), checkL(cp1.Msc, 2))
        Call Setlamp(a1(3), checkL(cp1.Msc, 4))
        Call Setlamp(a1(4), checkL(cp1.Msc, 8))
        Call Setlamp(a1(5), checkL(cp1.Msc, 16))
        Call Setlamp(a1(6), checkL(cp1.Msc, 32))
        Call Setlamp(a1(7), checkL(cp1.Msc, 64))
        Call Setlamp(a1(8), checkL(cp1.Msc, 128))
        Call Setlamp(b1(1), checkL(cp1.Ls, 1))
        Call Setlamp(b1(2), checkL(cp1.Ls, 2))
        Call Setlamp(b1(3), checkL(cp1.Ls, 4))
        Call Setlamp(b1(4), checkL(cp1.Ls, 8))
        Call Setlamp(b1(5), checkL(cp1.Ls, 16))
        Call Setlamp(b1(6), checkL(cp1.Ls, 32))
        ' The c1 lamps start at index 2, with c1(n) again testing 2^(n-1), so c1(5) tests mask 16.
        Call Setlamp(c1(2), checkL(cp1.P1, 2))
        Call Setlamp(c1(3), checkL(cp1.P1, 4))
        Call Setlamp(c1(4), checkL(cp1.P1, 8))
        Call Setlamp(c1(5), checkH(cp1.P1, 16))
        Call Setlamp(c1(6), checkH(cp1.P1, 32))
        Call Setlamp(c1(7), checkH(cp1.P1, 64))
        Call Setlamp(Exist, checkH(cp1.Exist, 1))

        '----read pull down--table parameter
        Select Case pXmode.SelectedIndex
            Case 0
                cp1.X_mode = &H14
                XddaMode.Text = "CW/CCW"
                XencMode.Text = "CW/CCW"
            Case 1
                cp1.X_mode = &H4C
                XddaMode.Text = "CW/CCW"
                XencMode.Text = "AB Phase"
            Case 2
                cp1.X_mode = &H4D
                XddaMode.Text = "DIR/PULSE"
                XencMode.Text = "AB Phase"
            Case 3
                cp1.X_mode = &H5C
                XddaMode.Text = "CW/CCW"
                XencMode.Text = "CW/CCW"
            Case 4
                cp1.X_mode = &H6D
                XddaMode.Text = "DIR/PULSE"
                XencMode.Text = "DIR/PULSE"
        End Select

        ' The Y list is mapped with the same five codes as X.
        Select Case pYmode.SelectedIndex
            Case 0
                cp1.Y_mode = &H14
                YddaMode.Text = "CW/CCW"
                YencMode.Text = "CW/CCW"
            Case 1
                cp1.Y_mode = &H4C
                YddaMode.Text = "CW/CCW"
                YencMode.Text = "AB Phase"
            Case 2
                cp1.Y_mode = &H4D
                YddaMode.Text = "DIR/PULSE"
                YencMode.Text = "AB Phase"
            Case 3
                cp1.Y_mode = &H5C
                YddaMode.Text = "CW/CCW"
                YencMode.Text = "CW/CCW"
            Case 4
                cp1.Y_mode = &H6D
                YddaMode.Text = "DIR/PULSE"
                YencMode.Text = "DIR/PULSE"
        End Select

        ' The Z list is mapped with the same five codes as X.
        Select Case pZmode.SelectedIndex
            Case 0
                cp1.Z_mode = &H14
                ZddaMode.Text = "CW/CCW"
                ZencMode.Text = "CW/CCW"
            Case 1
                cp1.Z_mode = &H4C
                ZddaMode.Text = "CW/CCW"
                ZencMode.Text = "AB Phase"
            Case 2
                cp1.Z_mode = &H4D
                ZddaMode.Text = "DIR/PULSE"
                ZencMode.Text = "AB Phase"
            Case 3
                cp1.Z_mode = &H5C
                ZddaMode.Text = "CW/CCW"
                ZencMode.Text = "CW/CCW"
            Case 4
                cp1.Z_mode = &H6D
                ZddaMode.Text = "DIR/PULSE"
                ZencMode.Text = "DIR/PULSE"
        End Select

        ' The DDA_OE (8) and ENC_EXTERNAL (64) bits of each mode byte drive these boxes. &H4C,
        ' &H4D, &H5C and &H6D have both bits set, so both boxes are checked. &H14 (0001 0100) has
        ' neither bit set.
        X_oe.CheckState = checkH2(cp1.X_mode, DDA_OE)
        X_ext.CheckState = checkH2(cp1.X_mode, ENC_EXTERNAL)
        Y_oe.CheckState = checkH2(cp1.Y_mode, DDA_OE)
        Y_ext.CheckState = checkH2(cp1.Y_mode, ENC_EXTERNAL)
        Z_oe.CheckState = checkH2(cp1.Z_mode, DDA_OE)
        Z_ext.CheckState = checkH2(cp1.Z_mode, ENC_EXTERNAL)

        ' The counters come from the last successful read, so with no card they keep their
        ' previous values.
        XC.Text = Str(cp1.XC)
        XP.Text = Str(cp1.XP)
        YC.Text = Str(cp1.YC)
        YP.Text = Str(cp1.YP)
        ZC.Text = Str(cp1.ZC)
        ZP.Text = Str(cp1.ZP)

    End Sub

    Private Sub UDTEST_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UDTEST.Click
        ' The sequence below starts only if all three axes report stopped at the moment of the
        ' click.
        If (MSTEP3_IS_X_STOP(CARD1) = 0 Or MSTEP3_IS_Y_STOP(CARD1) = 0 Or MSTEP3_IS_Z_STOP(CARD1) = 0) Then
            MsgBox("Motor's rotating, can't execute this command")
        Else
            Do
                ' Each DoEvents loop keeps the form painting and Timer1 ticking while
                ' MSTEP3_INTP_STOP is non-zero. Other buttons such as StopAll stay clickable
                ' during the sequence.
                System.Windows.Forms.Application.DoEvents()
            Loop While MSTEP3_INTP_STOP() <> 0 'not finished
            ' The four XYZ segments differ only in their first two values and the fifth argument.
            ' Each one is sent only after the previous one reports finished.
            Call MSTEP3_INTP_XYZ02(CARD1, 1000, 1000, 0, &H14, 1)
            Do
                System.Windows.Forms.Application.DoEvents()
            Loop While MSTEP3_INTP_STOP() <> 0 'not finished
            Call MSTEP3_INTP_XYZ02(CARD1, 2000, 1000, 0, &H16, 1)
            Do
                System.Windows.Forms.Application.DoEvents()
            Loop While MSTEP3_INTP_STOP() <> 0 'not finished
            Call MSTEP3_INTP_XYZ02(CARD1, 2000, 2000, 0, &H18, 1)
            Do
                System.Windows.Forms.Application.DoEvents()
            Loop While MSTEP3_INTP_STOP() <> 0 'not finished
            Call MSTEP3_INTP_XYZ02(CARD1, 1000, 2000, 0, &H1A, 1)
            Do
                System.Windows.Forms.Application.DoEvents()
            Loop While MSTEP3_INTP_STOP() <> 0 'not finished
            ' Once the interpolation reports done, the code also waits for X to report stopped
            ' before stopping all axes and starting the next part.
            Do
                System.Windows.Forms.Application.DoEvents()
            Loop While MSTEP3_IS_X_STOP(CARD1) = 0 'not finished
            Call MSTEP3_STOP_ALL(CARD1)
            ' The two XY lines use negated offsets of each other, (10000, -10000) and then
            ' (-10000, 10000), with a last argument of 0, unlike the segments above.
            Call MSTEP3_INTP_LINE02(CARD1, XY_plane, 10000, -10000, 200, 0)
            Do
                System.Windows.Forms.Application.DoEvents()
            Loop While MSTEP3_INTP_STOP() <> 0
            Call MSTEP3_INTP_LINE02(CARD1, XY_plane, -10000, 10000, 200, 0)
            Do
                System.Windows.Forms.Application.DoEvents()
            Loop While MSTEP3_INTP_STOP() <> 0 'not finished
            ' This move has a non-zero Z value of -4000, so the waits after it cover all three
            ' axes rather than X alone.
            Call MSTEP3_INTP_XYZ02(CARD1, 5000, -10000, -4000, 200, 0)
            Do
                System.Windows.Forms.Application.DoEvents()
            Loop While MSTEP3_INTP_STOP() <> 0 'not finished
            Do
                System.Windows.Forms.Application.DoEvents()
            Loop While MSTEP3_IS_X_STOP(CARD1) = 0 'not finished
            Do
                System.Windows.Forms.Application.DoEvents()
            Loop While MSTEP3_IS_Y_STOP(CARD1) = 0 'not finished
            Do
                System.Windows.Forms.Application.DoEvents()
            Loop While MSTEP3_IS_Z_STOP(CARD1) = 0 'not finished
            Call MSTEP3_STOP_ALL(CARD1)
            ' The circle runs in the XY plane, so only X and Y are waited on before the final
            ' stop.
            Call MSTEP3_INTP_CIRCLE02(CARD1, XY_plane, 5000, -5000, CW, 200, 0)
            Do
                System.Windows.Forms.Application.DoEvents()
            Loop While MSTEP3_INTP_STOP() <> 0 'not finished
            Do
                System.Windows.Forms.Application.DoEvents()
            Loop While MSTEP3_IS_X_STOP(CARD1) = 0 'not finished
            Do
                System.Windows.Forms.Application.DoEvents()
            Loop While MSTEP3_IS_Y_STOP(CARD1) = 0 'not finished
            Call MSTEP3_STOP_ALL(CARD1)
        End If
    End Sub

    Private Sub Uparameter_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Uparameter.Click
        ' A value that does not fit leaves cp1 as the card has it, and nothing is sent.
        Dim kept As mstep32.CardParameters = cp1
        Try
            ' The new address is only stored in cp1. The card is not registered again here, and
            ' every card call in this form passes CARD1.
            cp1.Address = CInt(Val(pAddress.Text))
            ' Val returns 0 for text that does not start with a number. CByte throws an
            ' OverflowException outside 0 to 255, and CInt rounds halves to even, so "300" is
            ' refused and "2.5" becomes 2.
            cp1.DDA = CByte(Val(pDDA.Text))
            ' Val returns a Double, so "-1" reaches CByte as -1.0 and throws, restoring the whole
            ' record.
            cp1.AD = CByte(Val(pAD.Text))
            ' CInt overflows only outside the Int32 range. For example, "1e10" is refused, while
            ' any value a byte field would refuse still fits here.
            cp1.LSP = CInt(Val(pLSP.Text))
            cp1.HSP = CInt(Val(pHSP.Text))
            cp1.Home_speed = CByte(Val(pHomeSpd.Text)) 'set BACK home search speed
            cp1.Search_speed = CByte(Val(pSearchSpd.Text)) 'the speed after turn home-in
            cp1.Arc_speed = CInt(Val(pArcSpd.Text))

            ' A list with nothing selected gives SelectedIndex -1, which CByte refuses. That takes
            ' the same overflow path as an out-of-range number.
            cp1.X_dir = CByte(pXdir.SelectedIndex)
            cp1.Y_dir = CByte(pYdir.SelectedIndex)
            cp1.Z_dir = CByte(pZdir.SelectedIndex)
            cp1.X_son = CByte(pXson.SelectedIndex)
            cp1.Y_son = CByte(pYson.SelectedIndex)
            cp1.Z_son = CByte(pZson.SelectedIndex)
        Catch ex As OverflowException
            ' Restoring the saved record also undoes the fields that were assigned before the
            ' failing conversion.
            cp1 = kept
            MsgBox("Value out of range, parameters not updated")
            Exit Sub
        End Try

        ' Parameters are sent only when every conversion succeeded. The mode bytes were already
        ' set by Timer1 from the mode lists, so they are not read here.
        Call set_parameter()
    End Sub
End Class
