' Defines the program's main window and its entry point. Main runs the message loop on the form's
' default instance, the constructor builds the controls through InitializeComponent, and Dispose
' releases the component container before the base form cleans up. The controls are grouped by
' axis X, Y and Z, each with two check boxes and four text boxes, and are public fields so other
' code can reach them.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class MSERVO
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Windows Forms needs a single-threaded apartment for COM-based features such as the clipboard
	''' and drag-and-drop.
	''' </summary>
	<STAThread()> _
	Public Shared Sub Main()
		' My.Forms.MSERVO creates the default instance on first access, and Run returns once that
		' form closes, which ends the program.
		Application.Run(My.Forms.MSERVO)
	End Sub
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is False when reached from the finalizer, so managed components are released
		' only on an explicit Dispose.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' WithEvents lets any handler declared with Handles on these fields reattach automatically
	''' whenever a field is reassigned.
	''' </summary>
	Public WithEvents UDTEST As System.Windows.Forms.Button
	Public WithEvents Z_ext As System.Windows.Forms.CheckBox
	Public WithEvents Z_oe As System.Windows.Forms.CheckBox
	Public WithEvents Y_ext As System.Windows.Forms.CheckBox
	Public WithEvents Y_oe As System.Windows.Forms.CheckBox
	Public WithEvents X_ext As System.Windows.Forms.CheckBox
	Public WithEvents X_oe As System.Windows.Forms.CheckBox
	Public WithEvents PresetPosition As System.Windows.Forms.Button
	Public WithEvents DecStop As System.Windows.Forms.Button
	Public WithEvents Csp As System.Windows.Forms.Button
	Public WithEvents BackHome01 As System.Windows.Forms.Button
	Public WithEvents Uparameter As System.Windows.Forms.Button
	Public WithEvents ZP As System.Windows.Forms.TextBox
	Public WithEvents ZC As System.Windows.Forms.TextBox
	Public WithEvents ZencMode As System.Windows.Forms.TextBox
	Public WithEvents ZddaMode As System.Windows.Forms.TextBox
	Public WithEvents YP As System.Windows.Forms.TextBox
	Public WithEvents YC As System.Windows.Forms.TextBox
	Public WithEvents YencMode As System.Windows.Forms.TextBox
	Public WithEvents YddaMode As System.Windows.Forms.TextBox
	Public WithEvents XP As System.Windows.Forms.TextBox
	Public WithEvents XC As System.Windows.Forms.TextBox
	Public WithEvents XencMode As System.Windows.Forms.TextBox
	Public WithEvents XddaMode As System.Windows.Forms.TextBox
	Public WithEvents pZson As System.Windows.Forms.ComboBox
#End Region
End Class
