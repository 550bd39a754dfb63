' A Windows form that drives the X axis of IC 0 on each of board numbers 0 to 15, one row of
' controls per board. On load it fills the board table, tries to open every board number, records
' each result in gBdOpenFlg, and disables the rows that failed. The row buttons read that row's
' pulse text, check its range, and send a plus drive, a minus drive or a sudden stop. A timer
' polls each opened board to show its limit sensors and Lp value. Closing the form or pressing the
' end button stops the timer, resets IC 0 of each opened board and closes all boards.
Option Strict Off
Option Explicit On

Namespace VBSampleC
Partial Friend Class FormC
	Inherits System.Windows.Forms.Form

	Public Shared Property DefInstance() As FormC
		Get
			' A new form is built when none exists or the previous one was disposed, so the first
			' access after a close gets a fresh form; m_InitializingDefInstance is True only while
			' the constructor runs.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New FormC()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As FormC)
			m_vb6FormDefInstance = Value
		End Set
	End Property
	
	Private Function CheckPulse(ByRef PulseData As Double) As Boolean
		' Accepts 0 through 4294967295, the unsigned 32-bit range, with both ends included; -1 or
		' 4294967296 fails. Callers pass the value in extra parentheses, so the ByRef parameter
		' gets a copy.
		If PulseData < 0 Or PulseData > 4294967295.0# Then
			MsgBox("出力パルスが範囲外です。")
			CheckPulse = False
			Exit Function
		End If
		
		CheckPulse = True
	End Function
	
	Private Sub CmdDrvPls_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdDrvPls.Click
		' The index of the clicked element in the control array is also the board number, so row n
		' drives board n.
		Dim Index As Short = CmdDrvPls.GetIndex(eventSender)

		Dim PulseData As Double
		' Val reads only the leading number and gives 0 for text that has none: "12abc" becomes
		' 12, and "abc" becomes 0, which passes CheckPulse.
		PulseData = Val(TextPulse(Index).Text)

		If CheckPulse((PulseData)) = False Then
			Exit Sub
		End If

		Dim No As Integer
		Dim IcNo As Integer
		Dim Axis As Integer

		No = Index
		IcNo = 0
		Axis = AXIS_X

		' The pulse count is written first, and then the plus-direction drive command is sent to
		' the same board, IC and axis.
		Nmc_Pulse_VB(No, IcNo, Axis, PulseData)
		Nmc_Command(No, IcNo, Axis, CMD_F_DRV_P)

	End Sub

	Private Sub CmdDrvMns_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdDrvMns_Renamed.Click
		Dim Index As Short = CmdDrvMns_Renamed.GetIndex(eventSender)
		
		Dim PulseData As Double
		PulseData = Val(TextPulse(Index).Text)

		If CheckPulse((PulseData)) = False Then
			Exit Sub
		End If

		Dim No As Integer
		Dim IcNo As Integer
		Dim Axis As Integer

		No = Index
		IcNo = 0
		Axis = AXIS_X

		Nmc_Pulse_VB(No, IcNo, Axis, PulseData)
		' This mirrors the plus handler and differs only in the minus-direction command constant.
		Nmc_Command(No, IcNo, Axis, CMD_F_DRV_M)
		
	End Sub
	
	Private Sub CmdDrvStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdDrvStop.Click
		Dim Index As Short = CmdDrvStop.GetIndex(eventSender)
		
		Dim No As Integer
		Dim IcNo As Integer
		Dim Axis As Integer

		No = Index
		IcNo = 0
		Axis = AXIS_X

		' No pulse count is read or written here, so the stop needs no range check.
		Nmc_Command(No, IcNo, Axis, CMD_STOP_SUDDEN)
	End Sub

	Private Sub FormC_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

		'ボード情報初期化
		InitBdInfo()

		Dim No As Integer
		
		For No = 0 To 15	'ソフトボード番号１６個を処理する
			' A failed open leaves the flag False, so the timer and the shutdown loops skip this
			' board.
			If MC_Open(No, 0) = True Then
				gBdOpenFlg(No) = True
				TextPulse(No).Text = "10000"
			Else
				gBdOpenFlg(No) = False
				EnableCtrl(No, False)
			End If
		Next No

		' The timer starts only after all 16 flags are set, so the first tick reads a complete
		' set.
		Timer1.Enabled = True '制御を開始する
	End Sub

	Private Sub EnableCtrl(ByVal BoardNo As Integer, ByVal bEnable As Boolean)
		Lbl_No(BoardNo).Enabled = bEnable
		lblLMTP(BoardNo).Enabled = bEnable
		lblLMTM(BoardNo).Enabled = bEnable
		lblLp(BoardNo).Enabled = bEnable
		TextPulse(BoardNo).Enabled = bEnable
		CmdDrvPls(BoardNo).Enabled = bEnable
		CmdDrvMns_Renamed(BoardNo).Enabled = bEnable
		CmdDrvStop(BoardNo).Enabled = bEnable
	End Sub
	
	Private Sub FormC_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed
		Timer1.Enabled = False '制御を中止する

		Dim No As Integer
		
		For No = 0 To 15
			If gBdOpenFlg(No) = True Then
				' Only IC 0 is reset here, even though MC_Open reset every IC of the board.
				Nmc_Reset(No, 0)
			End If
		Next No

		Nmc_CloseAll()
	End Sub
	
	Private Sub CmdEnd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdEnd.Click
		Timer1.Enabled = False '制御を中止する

		Dim No As Integer
		
		For No = 0 To 15
			If gBdOpenFlg(No) = True Then
				Nmc_Reset(No, 0)
			End If
		Next No

		Nmc_CloseAll()

		End
	End Sub

	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		
		'設定された１６枚のソフトボードのリミットセンサ状態を表示する
		Dim No As Integer
		
		'ソフトボード個数分繰り返し
		For No = 0 To 15
			If gBdOpenFlg(No) = True Then
				Dim Reg As Integer
				' Bit value 4 of this register sets the plus-limit label and 8 sets the
				' minus-limit label; for example, Reg = 12 shows both as ON.
				Reg = Nmc_ReadReg2(No, 0, 1)

				If (Reg And 4) = 4 Then
					lblLMTP(No).Text = "ON"
				Else
					lblLMTP(No).Text = "OFF"
				End If

				If (Reg And 8) = 8 Then
					lblLMTM(No).Text = "ON"
				Else
					lblLMTM(No).Text = "OFF"
				End If

				Dim Lp As Integer
				Lp = Nmc_ReadLp(No, 0, 1)

				' Option Strict Off lets the Integer be converted implicitly to the label's text.
				lblLp(No).Text = Lp

			End If
		Next No
	End Sub

End Class
End Namespace
