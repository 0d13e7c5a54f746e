Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program as its Main does, on a thread of its own on the display, and drives it from the
''' tests: the main window and the dialogs are the default instances that My.Forms gives the program.
''' When the main window is closed, Main runs again, as a user would start the program again.
''' </summary>
Friend Module Program
    Public ReadOnly LogPath As String = Path.GetTempFileName()
    Private ReadOnly marshal As Control = StartProgram()

    Private Function StartProgram() As Control
        Environment.SetEnvironmentVariable("MSTEP32_LOG", LogPath)
        Dim made As New ManualResetEvent(False)
        Dim invoker As Control = Nothing
        Dim ui As New Thread(Sub()
                                 invoker = New Control()
                                 Dim handle As IntPtr = invoker.Handle
                                 made.Set()
                                 Do
                                     MSERVO.Main()
                                 Loop
                             End Sub)
        ui.IsBackground = True
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        made.WaitOne()
        Return invoker
    End Function

    Public Function Read(Of T)(ByVal f As Func(Of T)) As T
        Return DirectCast(marshal.Invoke(f), T)
    End Function

    Public Sub OnUi(ByVal a As Action)
        marshal.Invoke(a)
    End Sub

    Public Function Window() As MSERVO
        Return Read(Function() Global.Project1.My.MyProject.Forms.MSERVO)
    End Function

    Public Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 10)
        Dim limit As Date = Date.Now.AddSeconds(seconds)
        Do Until Read(condition) OrElse Date.Now > limit
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Timer1 first fills the Command and Position boxes a second after Load.</summary>
    Public Sub WaitForFirstTick()
        WaitFor(Function() Window().XC.Text <> "Text1")
    End Sub

    ''' <summary>Clicks a main-window button and gives back the dialog that it opens, filled by its Load handler.</summary>
    Public Function Open(Of T As Form)(ByVal dialog As Func(Of Global.Project1.My.MyProject.MyForms, T), ByVal button As Func(Of MSERVO, Button)) As T
        Dim shown As T = Read(Function()
                                  button(Window()).PerformClick()
                                  Return dialog(Global.Project1.My.MyProject.Forms)
                              End Function)
        Assert.True(Read(Function() shown.Visible), GetType(T).Name & " did not open")
        Return shown
    End Function

    ''' <summary>
    ''' Clicks a guarded button. True when the program answers with the message box, by default its
    ''' "rotating" one, which is then closed; a dialog that opens instead is closed too.
    ''' </summary>
    Public Function Refuses(ByVal button As Func(Of MSERVO, Button), Optional ByVal message As String = "Motor's rotating, can't execute this command") As Boolean
        Dim main As MSERVO = Window()
        marshal.BeginInvoke(New Action(Sub() button(main).PerformClick()))
        Dim shown As Form = Nothing
        WaitFor(Function()
                    shown = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot main)
                    Return shown IsNot Nothing
                End Function)
        If shown Is Nothing Then Return False
        Dim texts = From field In shown.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
                    Where field.FieldType Is GetType(String)
                    Select CStr(field.GetValue(shown))
        Dim refused As Boolean = texts.Any(Function(s) s IsNot Nothing AndAlso s = message)
        OnUi(Sub() shown.Close())
        WaitFor(Function() Application.OpenForms.Count = 1)
        Return refused
    End Function

    ''' <summary>Closes what a failed test left open, so that the next test starts from the main window alone.</summary>
    Public Sub CloseDialogs()
        Dim main As MSERVO = Window()
        For Each f As Form In Read(Function() Application.OpenForms.Cast(Of Form)().Where(Function(o) o IsNot main).ToArray())
            marshal.BeginInvoke(New Action(Sub() f.Close()))
        Next
        WaitFor(Function() Application.OpenForms.Count = 1)
    End Sub

    Public Function IsRed(ByVal lamp As Control) As Boolean
        Return Read(Function() lamp.BackColor.ToArgb() = Color.Red.ToArgb())
    End Function

    ''' <summary>X, Y and Z as the Command and Position boxes show them: XC, XP, YC, YP, ZC, ZP.</summary>
    Public Function Counters() As Integer()
        WaitForFirstTick()
        Return Read(Function()
                        Dim w As MSERVO = Window()
                        Return (From box In {w.XC, w.XP, w.YC, w.YP, w.ZC, w.ZP} Select CInt(Val(box.Text))).ToArray()
                    End Function)
    End Function

    ''' <summary>Waits for a tick to show the expected counters, then checks them.</summary>
    Public Sub Expect(ByVal expected As Integer())
        WaitFor(Function() Counters().SequenceEqual(expected))
        Assert.Equal(expected, Counters())
    End Sub

    ''' <summary>Expects each axis moved from start by dx, dy and dz.</summary>
    Public Sub ExpectMoved(ByVal start As Integer(), ByVal dx As Integer, ByVal dy As Integer, ByVal dz As Integer)
        Expect({start(0) + dx, start(1) + dx, start(2) + dy, start(3) + dy, start(4) + dz, start(5) + dz})
    End Sub

    Public Function LogMark() As Long
        Return New FileInfo(LogPath).Length
    End Function

    ''' <summary>The lines that the driver stand-in has logged since the mark.</summary>
    Public Function LogSince(ByVal mark As Long) As String()
        Dim bytes As Byte() = File.ReadAllBytes(LogPath)
        Return System.Text.Encoding.ASCII.GetString(bytes, CInt(mark), bytes.Length - CInt(mark)).Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ''' <summary>The calls' names alone, in the order that the card was told them.</summary>
    Public Function Calls(ByVal mark As Long) As String()
        Return (From line In LogSince(mark) Select line.Split(" "c)(0)).ToArray()
    End Function

    ''' <summary>Starts a constant-speed move on an axis (1 = X) through the MSTEP3_CONSTANT_SEEP dialog.</summary>
    Public Sub RunConstantSpeed(ByVal axisNo As Integer, ByVal dir As Integer, ByVal speed As Integer)
        Dim d = Open(Function(f) f.CspDialog, Function(m) m.Csp)
        OnUi(Sub()
                 d.SelectAxis.SelectedIndex = axisNo - 1
                 d.SelectDir.SelectedIndex = dir
                 d.eSpeed.Text = CStr(speed)
                 d.Command1.PerformClick()
             End Sub)
    End Sub

    ''' <summary>Moves one axis (1 = X) through the MSTEP3_PULSE_MOVE dialog.</summary>
    Public Sub PulseMove(ByVal axisNo As Integer, ByVal pulses As Integer, ByVal speed As Integer)
        Dim d = Open(Function(f) f.AxisPulse, Function(m) m.PulseMove)
        OnUi(Sub()
                 d.SelectAxis.SelectedIndex = axisNo - 1
                 d.ePulse.Text = CStr(pulses)
                 d.eSpeed.Text = CStr(speed)
                 d.Command1.PerformClick()
             End Sub)
    End Sub

    ''' <summary>Closes the main window, waits for Main to show it again, and gives the log's mark from before the close.</summary>
    Public Function Restart() As Long
        Dim mark As Long = LogMark()
        OnUi(Sub() Window().Close())
        WaitForFirstTick()
        Return mark
    End Function
End Module
