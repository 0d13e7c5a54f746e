' Holds the state shared between forms: the card parameters in cp1 and the axis, pulse and speed
' values. Its helpers test bits in a status byte, turn Booleans into 0 or 1, send cp1's settings
' to CARD1, and color indicator lamps.
Option Strict Off
Option Explicit On
Module Module1
    ''' <summary>
    ''' set_parameter sends every card setting from this structure, so it must be filled before that
    ''' call.
    ''' </summary>
    Public cp1 As mstep32.CardParameters
    Public axis As Integer
    Public direction As Integer
    Public Pulse As Integer
    Public x As Integer
    Public y As Integer
    Public Radius As Integer
    Public XPulse As Integer
    Public YPulse As Integer
    Public ZPulse As Integer
    Public speed As Integer
    Public ivalue As Integer
    Public long_value As Integer
    Public plane As Integer

    Public Function checkH(ByVal ivalue As Byte, ByVal bit As Byte) As Boolean
        ' And here is bitwise, so any shared bit makes the result True; for example ivalue &H06
        ' with bit &H04 gives 4, which is True.
        If ivalue And bit Then
            checkH = True
        Else
            checkH = False
        End If
    End Function
    Public Function checkH2(ByVal ivalue As Byte, ByVal bit As Byte) As Short
        If ivalue And bit Then
            checkH2 = 1
        Else
            checkH2 = 0
        End If
    End Function
    ''' <summary>
    ''' Gives the opposite of checkH: True only when none of the bits in the mask are set.
    ''' </summary>
    Public Function checkL(ByVal ivalue As Byte, ByVal bit As Byte) As Boolean
        If ivalue And bit Then
            checkL = False
        Else
            checkL = True
        End If
    End Function
    Public Function Bool2No(ByVal iB As Boolean) As Short
        If iB Then
            Bool2No = 1
        Else
            Bool2No = 0
        End If
    End Function
    Public Sub set_parameter()
        ' The reset runs first and servo-on runs last, so every mode, speed and direction setting
        ' reaches the card before the servos are switched on.
        Call mstep32.MSTEP3_RESET_SYSTEM(CARD1)
        Call mstep32.MSTEP3_SET_NC(CARD1, 0)
        mstep32.MSTEP3_SET_CONTROL_MODE(CARD1, cp1.X_mode, cp1.Y_mode, cp1.Z_mode)
        Call mstep32.MSTEP3_SET_VAR(CARD1, cp1.DDA, cp1.AD, cp1.LSP, cp1.HSP, cp1.Arc_speed)
        mstep32.MSTEP3_SET_DEFDIR(CARD1, cp1.X_dir, cp1.Y_dir, cp1.Z_dir)
        mstep32.MSTEP3_SET_SERVO_ON(CARD1, cp1.X_son, cp1.Y_son, cp1.Z_son)
    End Sub
    ''' <summary>
    ''' sp is late-bound, so any object with a BackColor property works; True makes it red and False
    ''' makes it black.
    ''' </summary>
    Public Sub Setlamp(ByVal sp As Object, ByVal setting As Boolean)
        If setting Then
            sp.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
        Else
            sp.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 0, 0))
        End If
    End Sub
End Module
