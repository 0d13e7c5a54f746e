Imports Xunit

''' <summary>One test a job, driving the program as a user does.</summary>
Public Class JobTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseDialogs()
    End Sub

    <Fact>
    Public Sub StartRegistersTheCardSendsTheParametersAndFillsTheBoxes()
        Dim mark As Long = Restart()
        Dim w As MSERVO = Window()
        Dim boxes As String() = Read(Function() (From box In {w.pDDA, w.pAD, w.pLSP, w.pHSP, w.pHomeSpd, w.pSearchSpd, w.pArcSpd} Select box.Text).ToArray())
        Assert.Equal({" 10", " 5", " 5", " 150", " 10", " 2", " 50"}, boxes)
        Assert.True(IsRed(w.Exist))
        Dim sent As String() = LogSince(mark)
        Assert.Contains("MSTEP3_INITIAL", sent)
        Assert.Contains("MSTEP3_REGISTRATION card=0 address=0", sent)
        Assert.Contains("MSTEP3_SET_VAR card=0 DDA_cycle=10 Acc_Dec=5 Low_Speed=5 High_Speed=150 arc_speed=50", sent)
    End Sub

    <Fact>
    Public Sub LiveStatusShowsEachModeAndTheOutputLamps()
        Dim w As MSERVO = Window()
        Dim dda As String() = {"CW/CCW", "CW/CCW", "DIR/PULSE", "CW/CCW", "DIR/PULSE"}
        Dim enc As String() = {"CW/CCW", "AB Phase", "AB Phase", "CW/CCW", "DIR/PULSE"}
        Dim flags As CheckState() = {CheckState.Unchecked, CheckState.Checked, CheckState.Checked, CheckState.Checked, CheckState.Checked}
        For i As Integer = 0 To 4
            Dim x As Integer = i, y As Integer = (i + 1) Mod 5, z As Integer = (i + 2) Mod 5
            OnUi(Sub()
                     w.pXmode.SelectedIndex = x
                     w.pYmode.SelectedIndex = y
                     w.pZmode.SelectedIndex = z
                 End Sub)
            WaitFor(Function() w.XencMode.Text = enc(x) AndAlso w.YencMode.Text = enc(y) AndAlso w.ZencMode.Text = enc(z))
            Assert.Equal({dda(x), enc(x), dda(y), enc(y), dda(z), enc(z)}, Read(Function() {w.XddaMode.Text, w.XencMode.Text, w.YddaMode.Text, w.YencMode.Text, w.ZddaMode.Text, w.ZencMode.Text}))
            Assert.Equal({flags(x), flags(x), flags(y), flags(y), flags(z), flags(z)}, Read(Function() {w.X_oe.CheckState, w.X_ext.CheckState, w.Y_oe.CheckState, w.Y_ext.CheckState, w.Z_oe.CheckState, w.Z_ext.CheckState}))
        Next
        OnUi(Sub() cp1.Op = &H41)
        WaitFor(Function() w.op1(7).BackColor.ToArgb() = Color.Red.ToArgb())
        Assert.Equal({True, False, False, False, False, False, True}, (From n In Enumerable.Range(1, 7) Select IsRed(w.op1(n))).ToArray())
        Assert.False(IsRed(w.ip1(1)) OrElse IsRed(w.a1(8)) OrElse IsRed(w.b1(6)) OrElse IsRed(w.c1(2)) OrElse IsRed(w.c1(7)))
    End Sub

    <Fact>
    Public Sub UpdateServoParametersSendsTheTypedValuesAndChoices()
        Dim w As MSERVO = Window()
        OnUi(Sub()
                 w.pZmode.SelectedIndex = 4
                 w.pAD.Text = "3"
                 w.pLSP.Text = "7"
                 w.pHSP.Text = "300"
                 w.pArcSpd.Text = "60"
                 w.pXdir.SelectedIndex = 1
                 w.pYdir.SelectedIndex = 0
                 w.pZdir.SelectedIndex = 1
                 w.pXson.SelectedIndex = 0
                 w.pYson.SelectedIndex = 1
                 w.pZson.SelectedIndex = 0
             End Sub)
        WaitFor(Function() w.ZencMode.Text = "DIR/PULSE")
        ' A byte-sized value over 255 is refused, and neither cp1 nor the card changes.
        Dim dda As Byte = Read(Function() cp1.DDA)
        OnUi(Sub() w.pDDA.Text = "300")
        Dim mark As Long = LogMark()
        Assert.True(Refuses(Function(m) m.Uparameter, "Value out of range, parameters not updated"))
        Assert.Empty(LogSince(mark))
        Assert.Equal(dda, Read(Function() cp1.DDA))
        OnUi(Sub() w.pDDA.Text = "20")
        mark = LogMark()
        OnUi(Sub() w.Uparameter.PerformClick())
        Dim sent As String() = LogSince(mark)
        Assert.Contains("MSTEP3_SET_CONTROL_MODE card=0 X_mode=" & Read(Function() cp1.X_mode) & " Y_mode=" & Read(Function() cp1.Y_mode) & " Z_mode=109", sent)
        Assert.Contains("MSTEP3_SET_VAR card=0 DDA_cycle=20 Acc_Dec=3 Low_Speed=7 High_Speed=300 arc_speed=60", sent)
        Assert.Contains("MSTEP3_SET_DEFDIR card=0 defdirX=1 defdirY=0 defdirZ=1", sent)
        Assert.Contains("MSTEP3_SET_SERVO_ON card=0 sonX=0 sonY=1 sonZ=0", sent)
    End Sub

    <Fact>
    Public Sub StopHaltsTheChosenAxisOnly()
        RunConstantSpeed(2, 0, 100)
        RunConstantSpeed(3, 0, 100)
        Dim d = Open(Function(f) f.Axis1, Function(m) m.StopAxis)
        Dim mark As Long = LogMark()
        OnUi(Sub()
                 d.SelectAxis.SelectedIndex = 1
                 d.Command1.PerformClick()
             End Sub)
        Assert.Equal({"MSTEP3_STOP card=0 axis=2"}, LogSince(mark))
        Assert.True(Refuses(Function(m) m.PulseMove))
        d = Open(Function(f) f.Axis1, Function(m) m.StopAxis)
        Assert.Equal(1, Read(Function() d.SelectAxis.SelectedIndex))
        OnUi(Sub()
                 d.SelectAxis.SelectedIndex = 2
                 d.Command1.PerformClick()
             End Sub)
        Assert.False(Refuses(Function(m) m.PulseMove))
    End Sub

    <Fact>
    Public Sub StopAllHaltsEveryAxis()
        RunConstantSpeed(1, 0, 100)
        RunConstantSpeed(3, 1, 100)
        Dim mark As Long = LogMark()
        OnUi(Sub() Window().StopAll.PerformClick())
        Assert.Equal({"MSTEP3_STOP_ALL card=0"}, LogSince(mark))
        Assert.False(Refuses(Function(m) m.PulseMove))
    End Sub

    <Fact>
    Public Sub ResetSystemResetsThenSendsTheKeptParameters()
        RunConstantSpeed(2, 1, 100)
        Dim mark As Long = LogMark()
        OnUi(Sub() Window().ResetSystem.PerformClick())
        Assert.Equal({"MSTEP3_RESET_SYSTEM", "MSTEP3_RESET_SYSTEM", "MSTEP3_SET_NC", "MSTEP3_SET_CONTROL_MODE", "MSTEP3_SET_VAR", "MSTEP3_SET_DEFDIR", "MSTEP3_SET_SERVO_ON"}, Calls(mark))
        Dim kept As String = Read(Function() String.Format("MSTEP3_SET_VAR card=0 DDA_cycle={0} Acc_Dec={1} Low_Speed={2} High_Speed={3} arc_speed={4}", cp1.DDA, cp1.AD, cp1.LSP, cp1.HSP, cp1.Arc_speed))
        Assert.Contains(kept, LogSince(mark))
        Assert.False(Refuses(Function(m) m.PulseMove))
    End Sub

    <Fact>
    Public Sub BackHomeSendsTheHomeAndSearchSpeedsAndReturnsTheAxisToZero()
        Dim w As MSERVO = Window()
        OnUi(Sub()
                 w.pHomeSpd.Text = "12"
                 w.pSearchSpd.Text = "3"
                 w.Uparameter.PerformClick()
             End Sub)
        PulseMove(3, 700, 100)
        WaitFor(Function() w.ZC.Text <> " 0")
        Dim d = Open(Function(f) f.Axis2, Function(m) m.BackHome)
        Dim mark As Long = LogMark()
        OnUi(Sub()
                 d.SelectAxis.SelectedIndex = 2
                 d.Command1.PerformClick()
             End Sub)
        Assert.Equal({"MSTEP3_BACK_HOME card=0 axis=3 home_speed=12 search_speed=3"}, LogSince(mark))
        WaitFor(Function() w.ZC.Text = " 0" AndAlso w.ZP.Text = " 0")
        Assert.Equal({" 0", " 0"}, Read(Function() {w.ZC.Text, w.ZP.Text}))
    End Sub

    <Fact>
    Public Sub BackHome01ReturnsTheAxisToZeroAtTheHomeSpeed()
        Dim w As MSERVO = Window()
        PulseMove(2, -400, 100)
        WaitFor(Function() w.YC.Text <> " 0")
        Dim d = Open(Function(f) f.Axis201, Function(m) m.BackHome01)
        Dim mark As Long = LogMark()
        OnUi(Sub()
                 d.SelectAxis.SelectedIndex = 1
                 d.Command1.PerformClick()
             End Sub)
        Assert.Equal({"MSTEP3_BACK_HOME01 card=0 axis=2 home_speed=" & Read(Function() cp1.Home_speed)}, LogSince(mark))
        WaitFor(Function() w.YC.Text = " 0" AndAlso w.YP.Text = " 0")
        Assert.Equal({" 0", " 0"}, Read(Function() {w.YC.Text, w.YP.Text}))
    End Sub

    <Fact>
    Public Sub PulseMoveMovesTheChosenAxisAndIsOfferedAgain()
        Dim start As Integer() = Counters()
        Dim mark As Long = LogMark()
        PulseMove(1, 1000, 200)
        Assert.Equal({"MSTEP3_PULSE_MOVE card=0 axis=1 pulseN=1000 move_speed=200"}, LogSince(mark))
        ExpectMoved(start, 1000, 0, 0)
        Dim d = Open(Function(f) f.AxisPulse, Function(m) m.PulseMove)
        Assert.Equal({"X axis", " 1000", " 200"}, Read(Function() {d.SelectAxis.Text, d.ePulse.Text, d.eSpeed.Text}))
        OnUi(Sub() d.Command2.PerformClick())
    End Sub

    <Fact>
    Public Sub IntpPulseMovesAllThreeAxes()
        Dim start As Integer() = Counters()
        Dim d = Open(Function(f) f.IntpPulseDialog, Function(m) m.IntpPulse)
        OnUi(Sub()
                 d.eXPulse.Text = "100"
                 d.eYPulse.Text = "-200"
                 d.eZPulse.Text = "300"
                 d.Command1.PerformClick()
             End Sub)
        ExpectMoved(start, 100, -200, 300)
    End Sub

    <Fact>
    Public Sub IntpLine02MovesTheTwoAxesOfItsPlane()
        Dim start As Integer() = Counters()
        Dim d = Open(Function(f) f.IntpLineDialog, Function(m) m.IntpLine)
        Dim mark As Long = LogMark()
        OnUi(Sub()
                 d.SelectPlane.SelectedIndex = 1
                 d.eXPulse.Text = "500"
                 d.eYPulse.Text = "-700"
                 d.eSpeed.Text = "150"
                 d.Command1.PerformClick()
             End Sub)
        Assert.Equal({"MSTEP3_INTP_LINE02 card=0 plane=2 x=500 y=-700 speed=150 acc_mode=0"}, LogSince(mark))
        ExpectMoved(start, 500, 0, -700)
    End Sub

    <Fact>
    Public Sub IntpCircle02SendsItsCentreAndEndsWhereItStarted()
        Dim start As Integer() = Counters()
        Dim d = Open(Function(f) f.IntpCircleDialog, Function(m) m.IntpCircle)
        Dim mark As Long = LogMark()
        OnUi(Sub()
                 d.SelectPlane.SelectedIndex = 2
                 d.eXCenter.Text = "250"
                 d.eYCenter.Text = "-250"
                 d.SelectDir.SelectedIndex = 1
                 d.eSpeed.Text = "80"
                 d.Command1.PerformClick()
             End Sub)
        Assert.Equal({"MSTEP3_INTP_CIRCLE02 card=0 plane=3 x=250 y=-250 dir=1 speed=80 acc_mode=0"}, LogSince(mark))
        Assert.Equal(start, Counters())
    End Sub

    <Fact>
    Public Sub IntpArc02MovesItsPlaneToTheEndPoint()
        Dim start As Integer() = Counters()
        Dim d = Open(Function(f) f.IntpArcDialog, Function(m) m.IntpArc)
        Dim mark As Long = LogMark()
        OnUi(Sub()
                 d.SelectPlane.SelectedIndex = 2
                 d.eXPoint.Text = "300"
                 d.eYPoint.Text = "400"
                 d.eRadius.Text = "-500"
                 d.SelectDir.SelectedIndex = 0
                 d.eSpeed.Text = "90"
                 d.Command1.PerformClick()
             End Sub)
        Assert.Equal({"MSTEP3_INTP_ARC02 card=0 plane=3 x=300 y=400 R=-500 dir=0 speed=90 acc_mode=0"}, LogSince(mark))
        ExpectMoved(start, 0, 300, 400)
        d = Open(Function(f) f.IntpArcDialog, Function(m) m.IntpArc)
        Assert.Equal({" 300", " 400", "-500", "CW", " 90", "Y-Z Plane"}, Read(Function() {d.eXPoint.Text, d.eYPoint.Text, d.eRadius.Text, d.SelectDir.Text, d.eSpeed.Text, d.SelectPlane.Text}))
        OnUi(Sub() d.Command2.PerformClick())
    End Sub

    <Fact>
    Public Sub IntpXyz02MovesAllThreeAxesAtTheSpeed()
        Dim start As Integer() = Counters()
        Dim d = Open(Function(f) f.INTPxyzDialog, Function(m) m.INTP_Xyz)
        Dim mark As Long = LogMark()
        OnUi(Sub()
                 d.eXPulse.Text = "-1500"
                 d.eYPulse.Text = "2500"
                 d.eZPulse.Text = "-3500"
                 d.eSpeed.Text = "400"
                 ' A second click, while the first waits for the move to end, sends nothing.
                 d.BeginInvoke(New Action(Sub() d.Command1.PerformClick()))
                 d.Command1.PerformClick()
             End Sub)
        Assert.Equal({"MSTEP3_INTP_XYZ02 card=0 x=-1500 y=2500 z=-3500 speed=400 acc_mode=0"}, LogSince(mark))
        ExpectMoved(start, -1500, 2500, -3500)
    End Sub

    <Fact>
    Public Sub DigitalOutSendsTheTickedLinesLightsTheirLampsAndIsShownAgain()
        Dim w As MSERVO = Window()
        Dim d = Open(Function(f) f.DoDialog, Function(m) m.Do1)
        Dim mark As Long = LogMark()
        OnUi(Sub()
                 For n As Short = 1 To 7
                     d.Do1(n).Checked = (n = 1 OrElse n = 3)
                 Next
                 d.Command1.PerformClick()
             End Sub)
        Assert.Equal({"MSTEP3_DO card=0 value=5"}, LogSince(mark))
        WaitFor(Function() w.op1(3).BackColor.ToArgb() = Color.Red.ToArgb())
        Assert.Equal({True, False, True, False, False, False, False}, (From n In Enumerable.Range(1, 7) Select IsRed(w.op1(n))).ToArray())
        d = Open(Function(f) f.DoDialog, Function(m) m.Do1)
        Assert.Equal({True, False, True, False, False, False, False}, Read(Function() (From n In Enumerable.Range(1, 7) Select d.Do1(n).Checked).ToArray()))
        OnUi(Sub()
                 For n As Short = 1 To 7
                     d.Do1(n).Checked = False
                 Next
                 d.Command1.PerformClick()
             End Sub)
        WaitFor(Function() w.op1(1).BackColor.ToArgb() <> Color.Red.ToArgb())
        Assert.DoesNotContain(True, (From n In Enumerable.Range(1, 7) Select IsRed(w.op1(n))).ToArray())
    End Sub

    <Fact>
    Public Sub ConstantSpeedKeepsTheAxisRunning()
        Dim mark As Long = LogMark()
        RunConstantSpeed(3, 1, 300)
        Assert.Equal({"MSTEP3_CONSTANT_SPEED card=0 axis=3 dir=1 move_speed=300"}, LogSince(mark))
        Assert.True(Refuses(Function(m) m.PulseMove))
        OnUi(Sub() Window().StopAll.PerformClick())
    End Sub

    <Fact>
    Public Sub DecStopHaltsTheChosenAxis()
        RunConstantSpeed(1, 0, 100)
        Dim d = Open(Function(f) f.DecStopDialog, Function(m) m.DecStop)
        Dim mark As Long = LogMark()
        OnUi(Sub()
                 d.SelectAxis.SelectedIndex = 0
                 d.Command1.PerformClick()
             End Sub)
        Assert.Equal({"MSTEP3_DEC_STOP card=0 axis=1"}, LogSince(mark))
        Assert.False(Refuses(Function(m) m.PulseMove))
    End Sub

    <Fact>
    Public Sub PresetPositionSetsBothCountersOfTheAxis()
        Dim start As Integer() = Counters()
        Dim d = Open(Function(f) f.PresetPos, Function(m) m.PresetPosition)
        OnUi(Sub()
                 d.SelectAxis.SelectedIndex = 1
                 d.eValue.Text = "4321"
                 d.Command1.PerformClick()
             End Sub)
        Dim expected As Integer() = start.ToArray()
        expected(2) = 4321
        expected(3) = 4321
        Expect(expected)
    End Sub

    <Fact>
    Public Sub UserDefineTestingRunsTheWholeSequence()
        Dim start As Integer() = Counters()
        Dim mark As Long = LogMark()
        OnUi(Sub() Window().UDTEST.PerformClick())
        Assert.Equal({"MSTEP3_INTP_XYZ02", "MSTEP3_INTP_XYZ02", "MSTEP3_INTP_XYZ02", "MSTEP3_INTP_XYZ02", "MSTEP3_STOP_ALL",
                      "MSTEP3_INTP_LINE02", "MSTEP3_INTP_LINE02", "MSTEP3_INTP_XYZ02", "MSTEP3_STOP_ALL", "MSTEP3_INTP_CIRCLE02", "MSTEP3_STOP_ALL"}, Calls(mark))
        ExpectMoved(start, 11000, -4000, -4000)
    End Sub

    <Fact>
    Public Sub ClosingTheWindowResetsTheCardAndEndsTheDriver()
        Dim mark As Long = Restart()
        Assert.Equal({"MSTEP3_RESET_SYSTEM card=0", "MSTEP3_END"}, LogSince(mark).Take(2).ToArray())
    End Sub
End Class
