Imports Xunit

''' <summary>The rules that the jobs rest on.</summary>
Public Class RuleTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseDialogs()
    End Sub

    ''' <summary>checkH is True when any bit of the mask is set; checkL, checkH2 and Bool2No follow it.</summary>
    <Theory>
    <InlineData(&H5, &H4, True)>
    <InlineData(&H5, &H2, False)>
    <InlineData(&H5, &H6, True)>
    <InlineData(&H5, &HA, False)>
    Public Sub BitChecksReadTheMask(ByVal value As Byte, ByVal mask As Byte, ByVal anySet As Boolean)
        Assert.Equal(anySet, checkH(value, mask))
        Assert.Equal(Not anySet, checkL(value, mask))
        Assert.Equal(CShort(If(anySet, 1, 0)), checkH2(value, mask))
        Assert.Equal(checkH2(value, mask), Bool2No(checkH(value, mask)))
    End Sub

    ''' <summary>Each motion button refuses while any one axis runs, whichever it is.</summary>
    <Fact>
    Public Sub MotionButtonsRefuseWhileAnAxisRuns()
        Dim buttons As Func(Of MSERVO, Button)() = {
            Function(m) m.BackHome, Function(m) m.BackHome01, Function(m) m.PulseMove, Function(m) m.IntpPulse,
            Function(m) m.IntpLine, Function(m) m.IntpCircle, Function(m) m.IntpArc, Function(m) m.INTP_Xyz, Function(m) m.UDTEST}
        For i As Integer = 0 To buttons.Length - 1
            RunConstantSpeed(i Mod 3 + 1, 0, 100)
            Assert.True(Refuses(buttons(i)), "button " & i & " with axis " & (i Mod 3 + 1) & " running")
            OnUi(Sub() Window().StopAll.PerformClick())
        Next
    End Sub
End Class
