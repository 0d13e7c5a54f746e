' Declares the controls for a Windows Forms window: eight combo boxes grouped by X, Y and Z
' prefixes, one timer, eight text boxes, eleven buttons and sixty labels. Every field is Public
' WithEvents, so other parts of this partial class can bind event handlers with Handles clauses,
' and other code can reach each control directly. Reassigning a field moves those handlers from
' the old control to the new one.
Partial Friend Class MSERVO
    Inherits System.Windows.Forms.Form
#Region "Windows 窗体设计器生成的代码 "
    ''' <summary>
    ''' The Z group has only mode and direction boxes, while the X and Y groups each add a third box
    ''' with the son suffix, so code that loops over all three axes cannot assume the same set of
    ''' boxes for each.
    ''' </summary>
    Public WithEvents pZdir As System.Windows.Forms.ComboBox
    Public WithEvents pZmode As System.Windows.Forms.ComboBox
    Public WithEvents pYson As System.Windows.Forms.ComboBox
    Public WithEvents pYdir As System.Windows.Forms.ComboBox
    Public WithEvents pYmode As System.Windows.Forms.ComboBox
    Public WithEvents pXson As System.Windows.Forms.ComboBox
    Public WithEvents pXdir As System.Windows.Forms.ComboBox
    Public WithEvents pXmode As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A Windows.Forms.Timer raises Tick on the UI thread, so a Tick handler can read and write
    ''' these controls without Invoke, but a slow handler freezes the window while it runs.
    ''' </summary>
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' TextBox contents are plain strings with no built-in validation, so any code that turns these
    ''' values into numbers must handle empty or non-numeric text itself.
    ''' </summary>
    Public WithEvents pArcSpd As System.Windows.Forms.TextBox
    Public WithEvents pSearchSpd As System.Windows.Forms.TextBox
    Public WithEvents pHomeSpd As System.Windows.Forms.TextBox
    Public WithEvents pHSP As System.Windows.Forms.TextBox
    Public WithEvents pLSP As System.Windows.Forms.TextBox
    Public WithEvents pAD As System.Windows.Forms.TextBox
    Public WithEvents pDDA As System.Windows.Forms.TextBox
    Public WithEvents pAddress As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each button raises Click, and because the field is WithEvents, a handler elsewhere in this
    ''' partial class can be wired with a Handles clause naming this field.
    ''' </summary>
    Public WithEvents INTP_Xyz As System.Windows.Forms.Button
    Public WithEvents Do1 As System.Windows.Forms.Button
    Public WithEvents IntpArc As System.Windows.Forms.Button
    Public WithEvents IntpCircle As System.Windows.Forms.Button
    Public WithEvents IntpLine As System.Windows.Forms.Button
    Public WithEvents IntpPulse As System.Windows.Forms.Button
    Public WithEvents PulseMove As System.Windows.Forms.Button
    Public WithEvents BackHome As System.Windows.Forms.Button
    Public WithEvents ResetSystem As System.Windows.Forms.Button
    Public WithEvents StopAll As System.Windows.Forms.Button
    Public WithEvents StopAxis As System.Windows.Forms.Button
    ''' <summary>
    ''' Label names follow a prefix, group number and index pattern. In this group the indices run
    ''' 20 down to 11 and then 7 down to 0, with no 8 to 10, so code that builds these names from a
    ''' counter must skip that gap.
    ''' </summary>
    Public WithEvents _Label7_20 As System.Windows.Forms.Label
    Public WithEvents _Label7_19 As System.Windows.Forms.Label
    Public WithEvents _Label7_18 As System.Windows.Forms.Label
    Public WithEvents _Label7_17 As System.Windows.Forms.Label
    Public WithEvents _Label7_16 As System.Windows.Forms.Label
    Public WithEvents _Label7_15 As System.Windows.Forms.Label
    Public WithEvents _Label7_14 As System.Windows.Forms.Label
    Public WithEvents _Label7_13 As System.Windows.Forms.Label
    Public WithEvents _Label7_12 As System.Windows.Forms.Label
    Public WithEvents _Label7_11 As System.Windows.Forms.Label
    Public WithEvents _Label7_7 As System.Windows.Forms.Label
    Public WithEvents _Label7_6 As System.Windows.Forms.Label
    Public WithEvents _Label7_5 As System.Windows.Forms.Label
    Public WithEvents _Label7_4 As System.Windows.Forms.Label
    Public WithEvents _Label7_3 As System.Windows.Forms.Label
    Public WithEvents _Label7_2 As System.Windows.Forms.Label
    Public WithEvents _Label7_1 As System.Windows.Forms.Label
    Public WithEvents _Label7_0 As System.Windows.Forms.Label
    Public WithEvents _op1_7 As System.Windows.Forms.Label
    Public WithEvents _b1_6 As System.Windows.Forms.Label
    Public WithEvents _Label5_7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Exist is the only label in this list without the underscore-and-index naming pattern.
    ''' </summary>
    Public WithEvents Exist As System.Windows.Forms.Label
    Public WithEvents _Label5_6 As System.Windows.Forms.Label
    Public WithEvents _c1_6 As System.Windows.Forms.Label
    Public WithEvents _Label5_5 As System.Windows.Forms.Label
    Public WithEvents _c1_5 As System.Windows.Forms.Label
    Public WithEvents _Label5_4 As System.Windows.Forms.Label
    Public WithEvents _c1_4 As System.Windows.Forms.Label
    Public WithEvents _Label5_3 As System.Windows.Forms.Label
    Public WithEvents _c1_3 As System.Windows.Forms.Label
    Public WithEvents _Label5_2 As System.Windows.Forms.Label
    Public WithEvents _c1_2 As System.Windows.Forms.Label
    Public WithEvents _Label5_1 As System.Windows.Forms.Label
    Public WithEvents _Label4_5 As System.Windows.Forms.Label
    Public WithEvents _b1_5 As System.Windows.Forms.Label
    Public WithEvents _Label4_4 As System.Windows.Forms.Label
    Public WithEvents _b1_4 As System.Windows.Forms.Label
    Public WithEvents _Label4_3 As System.Windows.Forms.Label
    Public WithEvents _b1_3 As System.Windows.Forms.Label
    Public WithEvents _Label4_2 As System.Windows.Forms.Label
    Public WithEvents _b1_2 As System.Windows.Forms.Label
    Public WithEvents _Label4_1 As System.Windows.Forms.Label
    Public WithEvents _b1_1 As System.Windows.Forms.Label
    Public WithEvents _Label3_7 As System.Windows.Forms.Label
    Public WithEvents _a1_7 As System.Windows.Forms.Label
    Public WithEvents _Label3_6 As System.Windows.Forms.Label
    Public WithEvents _a1_6 As System.Windows.Forms.Label
    Public WithEvents _Label3_5 As System.Windows.Forms.Label
    Public WithEvents _a1_5 As System.Windows.Forms.Label
    Public WithEvents _Label3_4 As System.Windows.Forms.Label
    Public WithEvents _a1_4 As System.Windows.Forms.Label
    Public WithEvents _Label3_3 As System.Windows.Forms.Label
    Public WithEvents _a1_3 As System.Windows.Forms.Label
    Public WithEvents _Label3_2 As System.Windows.Forms.Label
    Public WithEvents _a1_2 As System.Windows.Forms.Label
    Public WithEvents _Label3_1 As System.Windows.Forms.Label
    Public WithEvents _a1_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_6 As System.Windows.Forms.Label
    Public WithEvents _op1_6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaring a field creates no control. Each field holds Nothing until an instance is assigned
    ''' to it, and touching a member before then throws a NullReferenceException.
    ''' </summary>
    Public WithEvents _Label2_5 As System.Windows.Forms.Label
#End Region  '结束 Windows 窗体设计器所定义内容的定义
End Class
