' Declares the fields of Form1 that hold its labels: single Label controls and three
' VB6-compatibility LabelArray collections. Nothing here creates them, so each field stays Nothing
' until it is assigned.
#Region " Imports "

Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic.Compatibility.VB6

#End Region


Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' WithEvents lets Form1 methods handle this label's events through Handles clauses. Because
	''' the field is Public, outside code can also read or replace it, and assigning a new label
	''' moves that Handles wiring to the new control.
	''' </summary>
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents _Label2_0 As System.Windows.Forms.Label
	Public WithEvents _Label3_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Label2_1 As System.Windows.Forms.Label
	Public WithEvents _Label3_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Label2_2 As System.Windows.Forms.Label
	Public WithEvents _Label3_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _Label2_3 As System.Windows.Forms.Label
	Public WithEvents _Label3_3 As System.Windows.Forms.Label
	''' <summary>
	''' The LABEL_ fields are plain Labels declared the same way as the numbered ones, and nothing
	''' shown links them to any LabelArray.
	''' </summary>
	Public WithEvents LABEL_RR0 As System.Windows.Forms.Label
	Public WithEvents _Label3_4 As System.Windows.Forms.Label
	Public WithEvents LABEL_X_RR1 As System.Windows.Forms.Label
	Public WithEvents _Label3_10 As System.Windows.Forms.Label
	Public WithEvents LABEL_X_RR2 As System.Windows.Forms.Label
	Public WithEvents _Label3_11 As System.Windows.Forms.Label
	Public WithEvents _Label1_8 As System.Windows.Forms.Label
	Public WithEvents LABEL_X_LP As System.Windows.Forms.Label
	Public WithEvents LABEL_Y_RR1 As System.Windows.Forms.Label
	Public WithEvents LABEL_Y_RR2 As System.Windows.Forms.Label
	Public WithEvents _Label1_9 As System.Windows.Forms.Label
	Public WithEvents LABEL_Y_LP As System.Windows.Forms.Label
	Public WithEvents LABEL_Z_RR1 As System.Windows.Forms.Label
	Public WithEvents LABEL_Z_RR2 As System.Windows.Forms.Label
	Public WithEvents _Label1_10 As System.Windows.Forms.Label
	Public WithEvents LABEL_Z_LP As System.Windows.Forms.Label
	Public WithEvents LABEL_U_RR1 As System.Windows.Forms.Label
	Public WithEvents LABEL_U_RR2 As System.Windows.Forms.Label
	Public WithEvents _Label1_11 As System.Windows.Forms.Label
	Public WithEvents LABEL_U_LP As System.Windows.Forms.Label
	Public WithEvents LABEL_RR4 As System.Windows.Forms.Label
	Public WithEvents _Label3_18 As System.Windows.Forms.Label
	Public WithEvents LABEL_RR5 As System.Windows.Forms.Label
	Public WithEvents _Label3_19 As System.Windows.Forms.Label
	''' <summary>
	''' A LabelArray groups Labels under integer indexes, so one handler can serve every member and
	''' tell them apart by index. WithEvents exposes the array's shared events to Form1.
	''' </summary>
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
End Class
