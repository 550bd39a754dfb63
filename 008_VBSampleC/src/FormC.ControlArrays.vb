' Declares FormC's labels as separate numbered fields and its command buttons as three
' VB6-compatibility ButtonArray collections. Every field is Public and WithEvents, so a method of
' the class can bind to a control's events with a Handles clause, and other code in the assembly
' can read or replace any control directly. The numeric suffixes act as index positions: _lblLp_
' runs from 0 to 13, while _Lbl_No_, _lblLMTP_ and _lblLMTM_ each run from 0 to 15. Option Strict
' Off lets the file use implicit narrowing conversions and late binding.
Option Strict Off
Option Explicit On
Namespace VBSampleC
Partial Friend Class FormC
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' The _lblLp_ fields are declared from 13 down to 0. Because each is WithEvents, assigning a
	''' different Label to one of them moves its Handles subscriptions from the old instance to the
	''' new one.
	''' </summary>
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
	Public WithEvents _lblLp_3 As System.Windows.Forms.Label
	Public WithEvents _lblLp_2 As System.Windows.Forms.Label
	Public WithEvents _lblLp_1 As System.Windows.Forms.Label
	Public WithEvents _lblLp_0 As System.Windows.Forms.Label
	''' <summary>
	''' Label5 has no index and stands apart from the numbered sets.
	''' </summary>
	Public WithEvents Label5 As System.Windows.Forms.Label
	''' <summary>
	''' From here the fields come in threes per index, _Lbl_No_n, _lblLMTP_n and _lblLMTM_n, for n
	''' from 15 down to 0. A new index therefore needs one field of each of the three names to keep
	''' the sets aligned.
	''' </summary>
	Public WithEvents _Lbl_No_15 As System.Windows.Forms.Label
	Public WithEvents _lblLMTP_15 As System.Windows.Forms.Label
	Public WithEvents _lblLMTM_15 As System.Windows.Forms.Label
	Public WithEvents _Lbl_No_14 As System.Windows.Forms.Label
	Public WithEvents _lblLMTP_14 As System.Windows.Forms.Label
	Public WithEvents _lblLMTM_14 As System.Windows.Forms.Label
	Public WithEvents _Lbl_No_13 As System.Windows.Forms.Label
	Public WithEvents _lblLMTP_13 As System.Windows.Forms.Label
	Public WithEvents _lblLMTM_13 As System.Windows.Forms.Label
	Public WithEvents _Lbl_No_12 As System.Windows.Forms.Label
	Public WithEvents _lblLMTP_12 As System.Windows.Forms.Label
	Public WithEvents _lblLMTM_12 As System.Windows.Forms.Label
	Public WithEvents _Lbl_No_11 As System.Windows.Forms.Label
	Public WithEvents _lblLMTP_11 As System.Windows.Forms.Label
	Public WithEvents _lblLMTM_11 As System.Windows.Forms.Label
	Public WithEvents _Lbl_No_10 As System.Windows.Forms.Label
	Public WithEvents _lblLMTP_10 As System.Windows.Forms.Label
	Public WithEvents _lblLMTM_10 As System.Windows.Forms.Label
	Public WithEvents _Lbl_No_9 As System.Windows.Forms.Label
	Public WithEvents _lblLMTP_9 As System.Windows.Forms.Label
	Public WithEvents _lblLMTM_9 As System.Windows.Forms.Label
	Public WithEvents _Lbl_No_8 As System.Windows.Forms.Label
	Public WithEvents _lblLMTP_8 As System.Windows.Forms.Label
	Public WithEvents _lblLMTM_8 As System.Windows.Forms.Label
	Public WithEvents _Lbl_No_7 As System.Windows.Forms.Label
	Public WithEvents _lblLMTP_7 As System.Windows.Forms.Label
	Public WithEvents _lblLMTM_7 As System.Windows.Forms.Label
	Public WithEvents _Lbl_No_6 As System.Windows.Forms.Label
	Public WithEvents _lblLMTP_6 As System.Windows.Forms.Label
	Public WithEvents _lblLMTM_6 As System.Windows.Forms.Label
	Public WithEvents _Lbl_No_5 As System.Windows.Forms.Label
	Public WithEvents _lblLMTP_5 As System.Windows.Forms.Label
	Public WithEvents _lblLMTM_5 As System.Windows.Forms.Label
	Public WithEvents _Lbl_No_4 As System.Windows.Forms.Label
	Public WithEvents _lblLMTP_4 As System.Windows.Forms.Label
	Public WithEvents _lblLMTM_4 As System.Windows.Forms.Label
	Public WithEvents _Lbl_No_3 As System.Windows.Forms.Label
	Public WithEvents _lblLMTP_3 As System.Windows.Forms.Label
	Public WithEvents _lblLMTM_3 As System.Windows.Forms.Label
	Public WithEvents _Lbl_No_2 As System.Windows.Forms.Label
	Public WithEvents _lblLMTP_2 As System.Windows.Forms.Label
	Public WithEvents _lblLMTM_2 As System.Windows.Forms.Label
	Public WithEvents _Lbl_No_1 As System.Windows.Forms.Label
	Public WithEvents _lblLMTP_1 As System.Windows.Forms.Label
	Public WithEvents _lblLMTM_1 As System.Windows.Forms.Label
	Public WithEvents _Lbl_No_0 As System.Windows.Forms.Label
	Public WithEvents _lblLMTP_0 As System.Windows.Forms.Label
	''' <summary>
	''' Label4 sits between _lblLMTP_0 and _lblLMTM_0. Field order has no effect on behaviour, so
	''' moving it is harmless.
	''' </summary>
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents _lblLMTM_0 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ButtonArray groups many buttons under one field and raises each event once for the whole
    ''' group. A handler finds which button fired by passing the sender to the array's GetIndex.
    ''' </summary>
    Public WithEvents CmdDrvMns_Renamed As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents CmdDrvPls As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents CmdDrvStop As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
#End Region 
End Class
End Namespace
