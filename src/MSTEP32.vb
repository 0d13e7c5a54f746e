Option Strict Off
Option Explicit On
Module mstep32
	'-------------------------------------
	' Some important define value
	'------------------------------------
	Public Const YES As Short = 1
	''' <summary>
	''' These flags are Short, but the driver arguments are Byte. Option Strict Off lets them narrow
	''' without CByte. A value outside 0 to 255 raises an OverflowException at the call and never
	''' reaches the driver.
	''' </summary>
	Public Const NO As Short = 0
	Public Const cON As Short = 1
	Public Const cOFF As Short = 0
	
	''' <summary>
	''' CW_CCW and PULSE_DIR are the X_mode, Y_mode and Z_mode values of MSTEP3_SET_CONTROL_MODE. FW
	''' and BW are the defdir values of MSTEP3_SET_DEFDIR.
	''' </summary>
	Public Const CW_CCW As Short = 0
	Public Const PULSE_DIR As Short = 1
	Public Const NORMAL_DIR As Short = 0
	Public Const REVERSE_DIR As Short = 1
	Public Const FW As Short = 0
	Public Const BW As Short = 1
	
	''' <summary>
	''' These are the values for dir in MSTEP3_CONSTANT_SPEED and the circle and arc calls.
	''' They equal FW and BW numerically, but belong to different arguments.
	''' </summary>
	Public Const CW As Short = 0
	Public Const CCW As Short = 1
	
	''' <summary>
	''' Axis numbers start at 1, while card numbers (CARD1, CARD2) start at 0. Passing 0 as an axis
	''' does not select X.
	''' </summary>
	Public Const X_axis As Short = 1
	Public Const Y_axis As Short = 2
	Public Const Z_axis As Short = 3
	''' <summary>
	''' These are the values for the plane argument of the *01 and *02 interpolation calls. For
	''' LINE02, CIRCLE02 and ARC02, the x and y arguments then mean the first and second axis of
	''' that plane.
	''' </summary>
	Public Const XY_plane As Short = 1
	Public Const XZ_plane As Short = 2
	Public Const YZ_plane As Short = 3
	
	Public Const READY As Short = 0
	Public Const BUSY As Short = 1
	
	''' <summary>
	''' DDA_CW_CCW and DDA_DIR_PULSE are the two states of bit 0, while SERVO_ON, DDA_EN and DDA_OE
	''' are the separate bits 1 to 3. A value of 3 therefore reads as DIR_PULSE with SERVO_ON set.
	''' Test bit 0 with (v And 1), since And with DDA_CW_CCW is always 0.
	''' </summary>
	Public Const DDA_CW_CCW As Short = 0
	Public Const DDA_DIR_PULSE As Short = 1
	Public Const SERVO_ON As Short = 2
	Public Const DDA_EN As Short = 4
	Public Const DDA_OE As Short = 8
	
	''' <summary>
	''' ENC_MARK is 48, which equals ENC_CW_CCW Or ENC_DIR_PULSE. It masks the two-bit field at bits
	''' 4-5 and is not a flag of its own. Mask with it first and then compare, as in (v And
	''' ENC_MARK) = ENC_CW_CCW. A plain And test against 48 is true for both 16 and 32, and
	''' ENC_AB_PHASE (0) can only be found by comparison.
	''' </summary>
	Public Const ENC_MARK As Short = 48
	Public Const ENC_AB_PHASE As Short = 0
	Public Const ENC_CW_CCW As Short = 16
	Public Const ENC_DIR_PULSE As Short = 32
	''' <summary>
	''' ENC_EXTERNAL is bit 6 (64) and ENC_INTERNAL is 0, so the source bit sits outside the mark
	''' field and combines with it by Or. For example, ENC_DIR_PULSE Or ENC_EXTERNAL = 96.
	''' </summary>
	Public Const ENC_EXTERNAL As Short = 64
	Public Const ENC_INTERNAL As Short = 0
	
	''' <summary>
	''' These are defaults for MSTEP3_SET_VAR, listed in its argument order. d_DDA_cycle and
	''' d_Acc_Dec go to Byte arguments, and the three speeds go to Integer arguments and widen
	''' without loss.
	''' </summary>
	Public Const d_DDA_cycle As Short = 10
	Public Const d_Acc_Dec As Short = 2
	Public Const d_Low_Speed As Short = 2
	Public Const d_High_Speed As Short = 100
	Public Const d_arc_speed As Short = 50
	
	''' <summary>
	''' Card numbers are zero-based and go to the cardNo As Byte arguments. Both values fit in a
	''' Byte, so the Short-to-Byte narrowing never overflows for these.
	''' </summary>
	Public Const CARD1 As Short = 0
	Public Const CARD2 As Short = 1
	
	''' <summary>
	''' Integer is 32-bit here, matching the Win32 DWORD. Sleep blocks the calling thread, so
	''' calling it on the Windows Forms UI thread freezes the form for the whole delay.
	''' </summary>
	Public Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)
	'------------------------------------
	' This is STEP 1 of program.
	' MSTEP3_INITIAL :system initial and get the address of compile.
	' 'X-BASE Driver.
	' This function must call first, because it's the start address of X-BASE function.
	'----------------------------------------------------------
	Declare Sub MSTEP3_INITIAL Lib "Mstep32.DLL" ()
	'----------------------------------------------------------
	' This is STEP 2 of program.
	' MSTEP3_END :system disable and close 'X-BASE Driver.
	'----------------------------------------------------------
	Declare Sub MSTEP3_END Lib "Mstep32.DLL" ()
	'----------------------------------------------------------
	' This is STEP 3 of program.
	' MSTEP3_REGISTRATOR:Checking if X-BASE card is
	' exist or not and return status to MStepCard().
	' If MStepCard()=false: no card.
	' MStepCard()=true  : existing module.
	' User must try restart computer or change socket
	' of I/O board.
	'----------------------------------------------------------
	Declare Function MSTEP3_REGISTRATION Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal Address As Integer) As Byte
	''' <summary>
	''' Same signature as MSTEP3_REGISTRATION: a card number and a 32-bit address, returning a Byte
	''' status.
	''' </summary>
	Declare Function MSTEP3_REGISTRATION1 Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal Address As Integer) As Byte
	'------------------------------------------------------------------------
	' DigitalIn()--Input one Byte-Data from D7352B module.
	' variable desc. cardNo=0--> D7352B module address is 0x9C00h.
	' cardNo=1--> D7252B module address is 0xA400h.
	Declare Function MSTEP3_DI Lib "Mstep32.DLL" (ByVal cardNo As Byte) As Byte
	''' <summary>
	''' MSTEP3_DO and MSTEP3_DO1 share one signature. ivalue is a single Byte, so only 0 to 255 can
	''' be written.
	''' </summary>
	Declare Sub MSTEP3_DO Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal ivalue As Byte)
	Declare Sub MSTEP3_DO1 Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal ivalue As Byte)
	
	Declare Function MSTEP3_MSC Lib "Mstep32.DLL" (ByVal cardNo As Byte) As Byte
	''' <summary>
	''' These are per-axis pairs that take only the card number, unlike MSTEP3_STOP and
	''' MSTEP3_PULSE_MOVE, which take an axis value.
	''' </summary>
	Declare Sub MSTEP3_WAIT_X Lib "Mstep32.DLL" (ByVal cardNo As Byte)
	Declare Function MSTEP3_IS_X_STOP Lib "Mstep32.DLL" (ByVal cardNo As Byte) As Byte
	Declare Sub MSTEP3_WAIT_Y Lib "Mstep32.DLL" (ByVal cardNo As Byte)
	Declare Function MSTEP3_IS_Y_STOP Lib "Mstep32.DLL" (ByVal cardNo As Byte) As Byte
	Declare Sub MSTEP3_WAIT_Z Lib "Mstep32.DLL" (ByVal cardNo As Byte)
	Declare Function MSTEP3_IS_Z_STOP Lib "Mstep32.DLL" (ByVal cardNo As Byte) As Byte
	
	'----------------------------------------------------------
	' MSTEP3_SET_CONTROL_MODE :This function set the control mode of all axis.
	' variable desc. card_no--> select card
	' X_mode--> X axis contorl mode.
	' Y_mode--> Y axis contorl mode.
	' Z_mode--> Z axis contorl mode.
	' These variable may be CW_CCW(0), PULSE_DIR(1) only.
	' 0:CW_CCW pulses.
	' 1:PULSE_DIR pulses(default value)
	' The default value is PULS_DIR, so if one attempt to run in CW_CCW pulses
	' format, you must call this function first.
	' These variable can be changed anytime during running, but the control
	' mode will be affected by next command.
	Declare Sub MSTEP3_SET_CONTROL_MODE Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal X_mode As Byte, ByVal Y_mode As Byte, ByVal Z_mode As Byte)
	
	'----------------------------------------------------------
	' MSTEP3_SET_VAR :This function set the operation parameter(global
	' default variable) of all axis.
	' variable desc. set_DDA_cycle -- > set the DDA_cycle value.
	' set_Acc_Dec -- > set the Acc_Dec value.
	' set_Low_Speed -- > set the minimum speed value.
	' set_High_Speed -- > set the maximum speed value.
	' set_arc_speed -- > set the arc speed value.
	' MSTEP3_GET_CARD will return the value of global default variable.
	' Since default value is work in all axis,so the one can override the default
	Declare Sub MSTEP3_SET_VAR Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal set_DDA_cycle As Byte, ByVal set_Acc_Dec As Byte, ByVal set_Low_Speed As Integer, ByVal set_High_Speed As Integer, ByVal set_arc_speed As Integer)
	
	'----------------------------------------------------------
	' MSTEP3_SET_DEFDIR :This function set the default direction.
	' variable desc. defdirX: default direction for X axis.
	' defdirY: default direction for Y axis.
	' defdirZ: default direction for Z axis.
	' These variable may be FW(0), BW(1) only.
	' FW means forward and BW means backward.
	' NOTE : One SHOULD call this function again to reset the direction bit,
	' if one change to different dir format.
	Declare Sub MSTEP3_SET_DEFDIR Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal defdirX As Byte, ByVal defdirY As Byte, ByVal defdirZ As Byte)
	
	' MSTEP3_SET_SERVO_ON :For some version of stepping motor need to set the
	' servo on signal to enable or disable the servo loop, so this control
	' signal is useful.
	Declare Sub MSTEP3_SET_SERVO_ON Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal sonX As Byte, ByVal sonY As Byte, ByVal sonZ As Byte)
	
	' Reset the software internal counter of specific axis
	Declare Sub MSTEP3_SET_ZERO Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal axis As Byte)
	
	''' <summary>
	''' axis takes X_axis to Z_axis (1 to 3), and preset_position is a 32-bit Integer.
	''' </summary>
	Declare Sub MSTEP3_PRESET_POSITION Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal axis As Byte, ByVal preset_position As Integer)
	
	' Just for some operation of step and direction antipole signal.
	Declare Sub MSTEP3_SET_NC Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal sw As Byte)
	
	' If an 'AX' classify card was seleted, this function will stop directly.
	' variable desc. axis--> specify x: X_axis(1)
	' y: Y_axis(2)
	' z: Z_axis(3)
	' a: all X,Y,Z axis
	' NOTE! If objective block integrity stop is a requisite, one SHOULD use
	' DEC_STOP() instead of STOP().
	Declare Sub MSTEP3_STOP Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal axis As Byte)
	
	' If an 'AX' classify card was seleted, this function will decelerate stop.
	' variable desc. axis--> specify x: X_axis(1)
	' y: Y_axis(2)
	' z: Z_axis(3)
	' NOTE! If objective block integrity stop is a requisite, one SHOULD use
	' DEC_STOP() instead of STOP().
	Declare Sub MSTEP3_DEC_STOP Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal axis As Byte)
	Declare Sub MSTEP3_RESET_SYSTEM Lib "Mstep32.DLL" (ByVal cardNo As Byte)
	
	' This command immediately stop all axis.
	' After call this function, one MUST initial all system!!!.
	Declare Sub MSTEP3_STOP_ALL Lib "Mstep32.DLL" (ByVal cardNo As Byte)
	
	' This command immediately stop all axis.
	' After call this function, one MUST initial all system !!!.
	' If an 'Ax' classify card was seleted, user CANNOT use continue function
	' call program to the end, this function will stop directly.
	Declare Sub MSTEP3_EMG_STOP Lib "Mstep32.DLL" (ByVal cardNo As Byte)
	
	'----------------------------------------------------------
	' MSTEP3_BACK_HOME :This function will move the specific axis to find
	' home condition then roll back to find limit condition. 2 different speed
	' will be used during the searching.
	' variable desc. axis--> specify x: X_axis(1)
	' y: Y_axis(2)
	' z: Z_axis(3)
	' set_home_speed--> search home move speed.
	' set_search_speed--> search limit move speed.
	' MSTEP3_GET_AXIS and MSTEP3_GET_STIME will return the value.
	' If home is normal close contact or normal open contact condition, the
	' sensor signal will be changed by call MSTEP3_SET_LIMIT function. If error
	' condition was found, this function will stop immediately and return.
	' NOTE : after call MSTEP3_SET_VAR then the initial speed was changed.
	Declare Sub MSTEP3_BACK_HOME Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal axis As Byte, ByVal set_home_speed As Byte, ByVal set_search_speed As Byte)
	
	' The reduced function of BACK_HOME() to accelerate the executing speed.
	Declare Sub MSTEP3_BACK_HOME01 Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal axis As Byte, ByVal set_home_speed As Byte)
	
	'----------------------------------------------------------
	' MSTEP3_PULSE_MOVE :This function will move the specific axis to the
	' dedicate distance under speed constant acc./dec. (Trapezoid).
	' variable desc. axis--> select axis x: X_axis(1)
	' y: Y_axis(2)
	' z: Z_axis(3)
	' parameter range -8388608(&HFF800000) <= pulseN <= 8388607(&H7FFFFF)
	' pulseN--> travel distance,if pulseN < 0 then the direction bit will be inverse.
	' move_speed--> movement speed of all axis.
	' After this command trigger, the direction of this functionis up to current
	' application. The direction forward to end point or relative forward is up to
	' dir variable of pulse_move() command, if dir = CW then move to positive coordinate
	' if dir = CCW then move to negative coordinate.
	Declare Sub MSTEP3_PULSE_MOVE Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal axis As Byte, ByVal pulseN As Integer, ByVal move_speed As Integer)
	
	'----------------------------------------------------------
	' MSTEP3_INTP_PULSE :This function will move all axis to the dedicate
	' distance under speed constant acc./dec. (Trapezoid).
	' variable desc. XPulse--> travel distance of X axis.
	' YPulse--> travel distance of Y axis.
	' ZPulse--> travel distance of Z axis.
	' parameter range -32768(&H8000) <= pps <= 32767(&H7FFF)
	' These variable may be positive or negative interger. Positive value drive
	' the pulse forward and negative pulse backward.
	Declare Sub MSTEP3_INTP_PULSE Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal XPulse As Integer, ByVal YPulse As Integer, ByVal ZPulse As Integer)
	
	'----------------------------------------------------------
	' MSTEP3_CONSTANT_SPEED :This function will accelerate to minimum speed
	' and move under constant speed until it receives the MSTEP3_STOP() signal.
	' variable desc. axis--> select axis x: X_axis(1)
	' y: Y_axis(2)
	' z: Z_axis(3)
	' dir--> It may be CW(0) or CCW(1) only.,
	' CW forward and CCW backward.
	' move_speed--> movement speed of all axis.
	' NOTE: Different speed will be produced according to the DDA_cycle value
	' of MSTEP3_SET_VAR(). If it was set differently, the results of speed will also
	' be different.
	Declare Sub MSTEP3_CONSTANT_SPEED Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal axis As Byte, ByVal dir As Byte, ByVal move_speed As Integer)
	
	'----------------------------------------------------------
	' MSTEP3_INTP_XYZ :This function will move all axis to the dedicate
	' distance under speed constant acc./dec. (Trapezoid).
	' variable desc. x--> travel distance of X axis.
	' y--> travel distance of Y axis.
	' z--> travel distance of Z axis.
	' parameter range -8388608(&HFF800000) <= pulseN <= 8388607(&H7FFFFF)
	' speed--> movement speed of all axis.
	' These variable may be positive or negative interger. Positive value drive
	' the pulse forward and negative pulse backward.
	Declare Sub MSTEP3_INTP_XYZ Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal x As Integer, ByVal y As Integer, ByVal z As Integer, ByVal speed As Integer)
	
	' The reduced function of MSTEP3_INTP_ARC().
	Declare Sub MSTEP3_INTP_LINE01 Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal plane As Byte, ByVal x As Integer, ByVal y As Integer, ByVal speed As Integer)
	
	' The reduced function of MSTEP3_INTP_LINE01().
	Declare Sub MSTEP3_INTP_LINE Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal x As Integer, ByVal y As Integer, ByVal speed As Integer)
	
	' The reduced function of MSTEP3_INTP_ARC().
	Declare Sub MSTEP3_INTP_CIRCLE01 Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal plane As Byte, ByVal x As Integer, ByVal y As Integer, ByVal dir As Byte, ByVal speed As Integer)
	
	' The reduced function of MSTEP3_INTP_CIRCLE01().
	Declare Sub MSTEP3_INTP_CIRCLE Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal x As Integer, ByVal y As Integer, ByVal dir As Byte, ByVal speed As Integer)
	
	' The reduced function of MSTEP3_INTP_ACR().
	Declare Sub MSTEP3_INTP_ARC01 Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal plane As Byte, ByVal x As Integer, ByVal y As Integer, ByVal R As Integer, ByVal dir As Byte, ByVal speed As Integer)
	
	' The reduced function of MSTEP3_INTP_ARC01().
	Declare Sub MSTEP3_INTP_ARC Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal x As Integer, ByVal y As Integer, ByVal R As Integer, ByVal dir As Byte, ByVal speed As Integer)
	
	'----------------------------------------------------------
	' MSTEP3_INTP_XYZ02 :This function will move all axis to dedicated
	' distance under assigned type of acc./dec. motion.
	' variable desc. x--> travel distance of X axis.
	' y--> travel distance of Y axis.
	' z--> travel distance of Z axis.
	' speed--> movement speed of all axis.
	' acc_mode--> acc./dec. type.
	' page FIT -20-/2
	' 0: T-curve
	' 1: S-curve
	' These variable may be positive or negative interger. Positive value drive
	' the pulse forward and negative pulse backward.
	Declare Sub MSTEP3_INTP_XYZ02 Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal x As Integer, ByVal y As Integer, ByVal z As Integer, ByVal speed As Integer, ByVal acc_mode As Byte)
	
	'----------------------------------------------------------
	' MSTEP3_INTP_LINE02 :This function will move two axis to dedicated
	' distance under assigned type of acc./dec. motion.
	' variable desc. plane--> control plane.
	' page FIT -20-
	' XY_plane: X axis & Y axis
	' XZ_plane: X axis & Z axis
	' YZ_plane: Y axis & Z axis
	' x--> travel distance of the first axis.
	' y--> travel distance of the second axis.
	' speed--> movement speed of all axis.
	' acc_mode--> acc./dec. type.
	' page FIT -21-
	' 0: T-curve
	' 1: S-curve
	' These variable may be positive or negative interger. Positive value drive
	' the pulse forward and negative pulse backward.
	Declare Sub MSTEP3_INTP_LINE02 Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal plane As Byte, ByVal x As Integer, ByVal y As Integer, ByVal speed As Integer, ByVal acc_mode As Byte)
	
	'----------------------------------------------------------
	' MSTEP3_INTP_CIRCLE02 :This function will move two axis under assigned
	' acc./dec. mode to do a circle arc with radius of the vector from current
	' pointto the assigned center point.
	' variable desc. plane--> control plane.
	' page FIT -20-
	' XY_plane: X axis & Y axis
	' XZ_plane: X axis & Z axis
	' YZ_plane: Y axis & Z axis
	' x--> vector from current point to the center point on X axis.
	' y--> vector from current point to the center point on Y axis.
	' dir--> rotary direction.
	' page FIT -20-
	' CW: rotate CW
	' CCW:rotate CCW
	' speed--> movement speed of all axis.
	' acc_mode--> acc./dec. type.
	' page FIT -21-
	' 0: T-curve
	' 1: S-curve
	' NOTE : start / end point must on the same axis and different point.
	Declare Sub MSTEP3_INTP_CIRCLE02 Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal plane As Byte, ByVal x As Integer, ByVal y As Integer, ByVal dir As Byte, ByVal speed As Integer, ByVal acc_mode As Byte)
	
	'----------------------------------------------------------
	' MSTEP3_INTP_ARC02 :This function will move two axis under assigned
	' acc./dec. mode to do assigned arc motion.
	' variable desc. plane--> control plane.
	' page FIT -20-
	' XY_plane: X axis & Y axis
	' XZ_plane: X axis & Z axis
	' YZ_plane: Y axis & Z axis
	' X--> vector from current point to the center point on X axis.
	' Y--> vector from current point to the center point on Y axis.
	' R--> Radius of the arc,Positive arc angle > PI;
	' Negative arc <= PI;
	' dir--> rotary direction.
	' page FIT -20-
	' CW: rotate CW
	' CCW:rotate CCW
	' speed--> movement speed of all axis.
	' acc_mode--> acc./dec. type.
	' page FIT -21-
	' 0: T-curve
	' 1: S-curve
	' NOTE : start / end point must on the same axis but different point.
	Declare Sub MSTEP3_INTP_ARC02 Lib "Mstep32.DLL" (ByVal cardNo As Byte, ByVal plane As Byte, ByVal x As Integer, ByVal y As Integer, ByVal R As Integer, ByVal dir As Byte, ByVal speed As Integer, ByVal acc_mode As Byte)
	
	' This command immediately stop all axis group motion.
	' After called, one MUST initial all system later.
	Declare Function MSTEP3_INTP_STOP Lib "Mstep32.DLL" () As Byte
	
	'----------------------------------------------------------
	' MSTEP3_INTP_ONLINE_SETSPEED :This function set the speed for
	' MSTEP3_INTP_XYZO2(), MSTEP3_INTP_LINE02(), MSTEP3_INTP_CIRCLE02(), and
	' MSTEP3_INTP_ARC02() functions. By means of calling this function
	' during executing mentioned function, this function will change the current
	' speed for ONLINE speed changing requirements.
	Declare Sub MSTEP3_INTP_ONLINE_SETSPEED Lib "Mstep32.DLL" (ByVal speed As Integer)
	
	
	'------------------------------------
	' This is STEP 4 of program.
	' MSTEP3_GET_CARD: Get the parameter of card and refresh the
	' variables of m_parm[CARD1:CARD2].
	'------------------------------------
	' variable desc. cardNo: Card selected.
	' NOTE : User may check the variable m_parm[].X_mode (Y_mode, Z_mode) to see
	' the type of pulse output selected .
	' If X_mode = CW_CCW(0),pulse driver will output CW_CCW pulses.
	' If X_mode = PULSE_DIR(1),pulse driver will output PULSE_DIR pulses.
	'------------------------------------------------------------------------------
	Declare Sub MSTEP3_GET_CARD Lib "Mstep32.DLL" (ByVal cardNo As Byte)
	
	
	''' <summary>
	''' The result is a bit set built from the DDA_* and SERVO_ON constants. See those constants for
	''' how to test it.
	''' </summary>
	Declare Function MSTEP3_GET_SYS Lib "Mstep32.DLL" (ByVal cardNo As Byte) As Byte
	' Note : The variable Sys can be:
	' DDA_CW_CCW       (CW_CCW pulses config.)
	' DDA_DIR_PULSE    (PULSE_DIR pulses config.)
	' SERVO_ON or OFF   (optional SERVO_ON bit.)
	
	Declare Function MSTEP3_GET_LIMIT Lib "Mstep32.DLL" (ByVal cardNo As Byte) As Byte
	Declare Function MSTEP3_GET_P1 Lib "Mstep32.DLL" (ByVal cardNo As Byte) As Byte
	''' <summary>
	''' Each returns a 32-bit Integer for one axis of the card, matching the like-named XC to ZP
	''' fields of CardParameters.
	''' </summary>
	Declare Function MSTEP3_GET_XC Lib "Mstep32.DLL" (ByVal cardNo As Byte) As Integer
	Declare Function MSTEP3_GET_XP Lib "Mstep32.DLL" (ByVal cardNo As Byte) As Integer
	Declare Function MSTEP3_GET_YC Lib "Mstep32.DLL" (ByVal cardNo As Byte) As Integer
	Declare Function MSTEP3_GET_YP Lib "Mstep32.DLL" (ByVal cardNo As Byte) As Integer
	Declare Function MSTEP3_GET_ZC Lib "Mstep32.DLL" (ByVal cardNo As Byte) As Integer
	Declare Function MSTEP3_GET_ZP Lib "Mstep32.DLL" (ByVal cardNo As Byte) As Integer
	''' <summary>
	''' No declaration in this module takes a CardParameters argument, so these calls never write
	''' into this record. Its fields are sized like the values passed to or returned by the Declare
	''' statements, so copying between them needs no conversion.
	''' </summary>
	Public Structure CardParameters
		''' <summary>
		''' Integer, like the Address argument of MSTEP3_REGISTRATION.
		''' </summary>
		Dim Address As Integer
		''' <summary>
		''' Byte, like the MSTEP3_REGISTRATION result. Per the notes above, false (0) means no card.
		''' </summary>
		Dim Exist As Byte
		''' <summary>
		''' DDA and AD are Byte, like set_DDA_cycle and set_Acc_Dec. LSP and HSP are Integer, like
		''' the low and high speed arguments of MSTEP3_SET_VAR.
		''' </summary>
		Dim DDA As Byte
		Dim AD As Byte
		Dim LSP As Integer
		Dim HSP As Integer
		''' <summary>
		''' Byte, like the speed arguments of MSTEP3_BACK_HOME, so these cannot exceed 255 even
		''' though move speeds elsewhere are Integer.
		''' </summary>
		Dim Home_speed As Byte
		Dim Search_speed As Byte
		Dim Arc_speed As Integer
		''' <summary>
		''' Holds CW_CCW (0) or PULSE_DIR (1), as for MSTEP3_SET_CONTROL_MODE.
		''' </summary>
		Dim X_mode As Byte
		Dim Y_mode As Byte
		Dim Z_mode As Byte
		''' <summary>
		''' Holds FW (0) or BW (1), as for MSTEP3_SET_DEFDIR.
		''' </summary>
		Dim X_dir As Byte
		Dim Y_dir As Byte
		Dim Z_dir As Byte
		''' <summary>
		''' Byte, like sonX, sonY and sonZ of MSTEP3_SET_SERVO_ON.
		''' </summary>
		Dim X_son As Byte
		Dim Y_son As Byte
		Dim Z_son As Byte
		Dim Op As Byte
		Dim Ip As Byte
		''' <summary>
		''' Msc, Sys and P1 are Byte, like the results of MSTEP3_MSC, MSTEP3_GET_SYS and
		''' MSTEP3_GET_P1.
		''' </summary>
		Dim Msc As Byte
		Dim Sys As Byte
		Dim Ls As Byte
		Dim P1 As Byte
		''' <summary>
		''' Integer (32-bit), like the results of MSTEP3_GET_XC through MSTEP3_GET_ZP.
		''' </summary>
		Dim XC As Integer
		Dim YC As Integer
		Dim ZC As Integer
		Dim XP As Integer
		Dim YP As Integer
		Dim ZP As Integer
	End Structure
	
End Module
