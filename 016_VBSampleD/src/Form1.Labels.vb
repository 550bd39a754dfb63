' Declares the controls of Form1 as form fields: single labels, a group box and a timer, plus VB6
' compatibility control arrays of check boxes, buttons, group boxes and labels. Every field is
' WithEvents, so a method declared with Handles on a field is attached when that field is assigned
' and detached when the field is replaced or set to Nothing. A control-array field lets one
' handler serve several controls, taking the control as sender and finding its position through
' the array's GetIndex.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Labels whose names end in a number sit beside array fields of similar names such as
	''' LABEL_RR0 and LABEL_X_LP, but nothing here puts them into those arrays.
	''' </summary>
	Public WithEvents _LABEL_Y_RR2_0 As System.Windows.Forms.Label
	Public WithEvents _LABEL_Y_RR1_0 As System.Windows.Forms.Label
	Public WithEvents _LABEL_X_LP_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_8 As System.Windows.Forms.Label
	Public WithEvents _Label3_11 As System.Windows.Forms.Label
	Public WithEvents _LABEL_X_RR2_0 As System.Windows.Forms.Label
	Public WithEvents _Label3_10 As System.Windows.Forms.Label
	Public WithEvents _LABEL_X_RR1_0 As System.Windows.Forms.Label
	Public WithEvents _Label3_4 As System.Windows.Forms.Label
	Public WithEvents _LABEL_RR0_0 As System.Windows.Forms.Label
	Public WithEvents _Label3_3 As System.Windows.Forms.Label
	Public WithEvents _Label2_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _Label3_2 As System.Windows.Forms.Label
	Public WithEvents _Label2_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Label3_1 As System.Windows.Forms.Label
	Public WithEvents _Label2_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Label3_0 As System.Windows.Forms.Label
	Public WithEvents _Label2_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents _Label3_5 As System.Windows.Forms.Label
	Public WithEvents _Label3_6 As System.Windows.Forms.Label
	Public WithEvents _Label3_7 As System.Windows.Forms.Label
	Public WithEvents _Label3_8 As System.Windows.Forms.Label
	Public WithEvents _Label3_9 As System.Windows.Forms.Label
	Public WithEvents _Label3_12 As System.Windows.Forms.Label
	''' <summary>
	''' This single group box sits beside the FrameIc group box array.
	''' </summary>
	Public WithEvents _FrameIc_0 As System.Windows.Forms.GroupBox
	''' <summary>
	''' A Windows Forms timer raises Tick on the UI thread, and only while Enabled is True, so a
	''' Tick handler can update these labels without Invoke.
	''' </summary>
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	''' <summary>
	''' Each control array keeps its members by integer index, and an event from any member reaches
	''' the handlers on the array field.
	''' </summary>
	Public WithEvents CHECK_PortA As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents CHECK_PortB As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents CHECK_PortC As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents COMMAND_BUTTON_U_RUN_M As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents COMMAND_BUTTON_U_RUN_P As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents COMMAND_BUTTON_X_RUN_M As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents COMMAND_BUTTON_X_RUN_P As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents COMMAND_BUTTON_Y_RUN_M As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents COMMAND_BUTTON_Y_RUN_P As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents COMMAND_BUTTON_Z_RUN_M As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents COMMAND_BUTTON_Z_RUN_P As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	''' <summary>
	''' The stop buttons are arrays, like the run buttons above, so one handler per array can serve
	''' each indexed button.
	''' </summary>
	Public WithEvents COMMAND_U_STOP As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents COMMAND_X_STOP As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents COMMAND_Y_STOP As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents COMMAND_Z_STOP As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents FrameIc As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	''' <summary>
	''' The label arrays work the same way, letting code reach a label by its index instead of by a
	''' separate field.
	''' </summary>
	Public WithEvents LABEL_RR0 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents LABEL_RR4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents LABEL_RR5 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents LABEL_U_LP As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents LABEL_U_RR1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents LABEL_U_RR2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents LABEL_X_LP As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents LABEL_X_RR1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
End Class
