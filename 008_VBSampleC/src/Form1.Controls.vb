' Declares the control fields of the form: thirteen numbered groups, 0 through 12, each made of
' three buttons and one text box, plus a closing button, a timer and twelve labels numbered 4
' through 15. Every field is WithEvents, so any method in the class that names one of these fields
' in a Handles clause is attached to it. Assigning a new control to a field moves that attachment
' to the new control. Option Strict Off lets this file use late binding and implicit narrowing
' conversions.
Option Strict Off
Option Explicit On
Namespace VBSampleC
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Groups run downward from 12. Each index has the same four fields: _CmdDrvStop_n,
	''' _CmdDrvPls_n, _CmdDrvMns_n and _TextPulse_n. Code that reaches a group by its suffix must
	''' keep all four names in step when a group is added or renamed.
	''' </summary>
	Public WithEvents _CmdDrvStop_12 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvPls_12 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvMns_12 As System.Windows.Forms.Button
	Public WithEvents _TextPulse_12 As System.Windows.Forms.TextBox
	Public WithEvents _CmdDrvStop_11 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvPls_11 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvMns_11 As System.Windows.Forms.Button
	Public WithEvents _TextPulse_11 As System.Windows.Forms.TextBox
	Public WithEvents _CmdDrvStop_10 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvPls_10 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvMns_10 As System.Windows.Forms.Button
	Public WithEvents _TextPulse_10 As System.Windows.Forms.TextBox
	Public WithEvents _CmdDrvStop_9 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvPls_9 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvMns_9 As System.Windows.Forms.Button
	Public WithEvents _TextPulse_9 As System.Windows.Forms.TextBox
	Public WithEvents _CmdDrvStop_8 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvPls_8 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvMns_8 As System.Windows.Forms.Button
	Public WithEvents _TextPulse_8 As System.Windows.Forms.TextBox
	Public WithEvents _CmdDrvStop_7 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvPls_7 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvMns_7 As System.Windows.Forms.Button
	Public WithEvents _TextPulse_7 As System.Windows.Forms.TextBox
	Public WithEvents _CmdDrvStop_6 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvPls_6 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvMns_6 As System.Windows.Forms.Button
	Public WithEvents _TextPulse_6 As System.Windows.Forms.TextBox
	Public WithEvents _CmdDrvStop_5 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvPls_5 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvMns_5 As System.Windows.Forms.Button
	Public WithEvents _TextPulse_5 As System.Windows.Forms.TextBox
	Public WithEvents _CmdDrvStop_4 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvPls_4 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvMns_4 As System.Windows.Forms.Button
	Public WithEvents _TextPulse_4 As System.Windows.Forms.TextBox
	Public WithEvents _CmdDrvStop_3 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvPls_3 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvMns_3 As System.Windows.Forms.Button
	Public WithEvents _TextPulse_3 As System.Windows.Forms.TextBox
	Public WithEvents _CmdDrvStop_2 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvPls_2 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvMns_2 As System.Windows.Forms.Button
	Public WithEvents _TextPulse_2 As System.Windows.Forms.TextBox
	Public WithEvents _CmdDrvStop_1 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvPls_1 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvMns_1 As System.Windows.Forms.Button
	Public WithEvents _TextPulse_1 As System.Windows.Forms.TextBox
	''' <summary>
	''' The group for index 0 is declared out of pattern. Its four fields are split up by CmdEnd and
	''' Timer1, but they still follow the same naming scheme as groups 1 to 12.
	''' </summary>
	Public WithEvents _CmdDrvStop_0 As System.Windows.Forms.Button
    Public WithEvents CmdEnd As System.Windows.Forms.Button
	Public WithEvents _TextPulse_0 As System.Windows.Forms.TextBox
	''' <summary>
	''' A System.Windows.Forms.Timer raises Tick on the form's UI thread. A Tick handler can
	''' therefore read and update these buttons and text boxes directly, without marshalling.
	''' </summary>
	Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents _CmdDrvMns_0 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvPls_0 As System.Windows.Forms.Button
	''' <summary>
	''' The label numbers run only from 15 down to 4. Their range does not match the 0 to 12 range
	''' of the button groups.
	''' </summary>
	Public WithEvents _lblLp_15 As System.Windows.Forms.Label
	Public WithEvents _lblLp_14 As System.Windows.Forms.Label
	Public WithEvents _lblLp_13 As System.Windows.Forms.Label
	Public WithEvents _lblLp_12 As System.Windows.Forms.Label
	Public WithEvents _lblLp_11 As System.Windows.Forms.Label
	Public WithEvents _lblLp_10 As System.Windows.Forms.Label
	Public WithEvents _lblLp_9 As System.Windows.Forms.Label
	Public WithEvents _lblLp_8 As System.Windows.Forms.Label
	Public WithEvents _lblLp_7 As System.Windows.Forms.Label
	Public WithEvents _lblLp_6 As System.Windows.Forms.Label
	Public WithEvents _lblLp_5 As System.Windows.Forms.Label
	Public WithEvents _lblLp_4 As System.Windows.Forms.Label
#End Region 
End Class
End Namespace
