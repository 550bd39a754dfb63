' Drives and monitors four axes through Nmc_ calls whose first argument is always 0, with X, Y, Z
' and U addressed as 1, 2, 4 and 8. Loading the form opens the device with MC8043P_Open, and
' Timer1 is started only if that succeeds; closing the form calls MC8043P_Close. Each RUN handler
' checks the speed and distance text with CheckSpeed and CheckPulse, then sets speed and distance
' and sends a drive command, and each STOP handler sends CMD_STOP_DEC. Each Timer1 tick reads
' shared and per-axis registers and counters and compares them with the last values kept in form
' fields. It rewrites a label only when its value changed, and uses ChgStrFromInt to format
' register values as bits.
Option Strict Off
Option Explicit On
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Returns one shared form and creates it lazily, so callers always get a live form: a new
	''' Form1 is built when the field is Nothing or the previous form has been disposed.
	''' </summary>
	Public Shared Property DefInstance() As Form1
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag is True only while the constructor on the next line runs, and it is
				' reset right after.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New Form1()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			' Assigning replaces the shared form directly; a disposed or Nothing value is replaced
			' by a new form on the next Get.
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	Private Function CheckPulse(ByVal PulseStr As String) As Boolean
		Dim Pulse As Double
		' Val reads the leading number and ignores any trailing text, so "1000abc" gives 1000 and
		' empty or non-numeric text gives 0, which passes this check.
		Pulse = Val(PulseStr)
		' The upper bound is the largest unsigned 32-bit value, 4294967295, and the test is
		' inclusive at both ends; "-1" fails and "4294967295" passes.
		If Pulse < 0 Or Pulse > 4294967295# Then
			MsgBox("距離が範囲外です。距離は、0～4294967295です。")
			CheckPulse = False
		Else
			CheckPulse = True
		End If
	End Function
	Private Function CheckSpeed(ByVal SpeedStr As String) As Boolean
		Dim Speed As Double
		' Math.Round rounds the Double from Val to a whole number. For example, 8000.4 becomes
		' 8000 and passes, while 0.4 becomes 0 and fails.
		Speed = Math.Round(Val(SpeedStr))
		' Empty or non-numeric text gives Val 0, which rounds to 0 and is rejected with a message.
		If Speed < 1 Or Speed > 8000 Then
			MsgBox("速度が範囲外です。速度は、1～8000です。")
			CheckSpeed = False
		Else
			CheckSpeed = True
		End If
	End Function
	'============================================================================
	' M-ServoドライバーデータのシミュレーションRUN(U相)
	'============================================================================
	Private Sub COMMAND_BUTTON_U_RUN_M_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_U_RUN_M.Click
		' Both fields are checked before any Nmc_ call, so one bad field sends nothing for this
		' axis. The user has already seen the message box when Exit Sub runs.
		If Not CheckSpeed(TEXT_U_SPD.Text) Then Exit Sub
		If Not CheckPulse(TEXT_U_PLS.Text) Then Exit Sub
		' Speed and distance are set first and the drive command is sent last, and every RUN
		' handler keeps this order.
		Nmc_Speed(0, 8, Val(TEXT_U_SPD.Text)) 'スピード設定
		Nmc_Pulse_VB(0, 8, Val(TEXT_U_PLS.Text)) '距離設定
		' The M handlers send CMD_F_DRV_M and the P handlers CMD_F_DRV_P. Otherwise each pair of
		' handlers is the same.
		Nmc_Command(0, 8, CMD_F_DRV_M)
	End Sub
	'============================================================================
	' M-ServoドライバーデータのシミュレーションRUN(U相)
	'============================================================================
	Private Sub COMMAND_BUTTON_U_RUN_P_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_U_RUN_P.Click
		If Not CheckSpeed(TEXT_U_SPD.Text) Then Exit Sub
		If Not CheckPulse(TEXT_U_PLS.Text) Then Exit Sub
		Nmc_Speed(0, 8, Val(TEXT_U_SPD.Text)) 'スピード設定
		Nmc_Pulse_VB(0, 8, Val(TEXT_U_PLS.Text)) '距離設定
		Nmc_Command(0, 8, CMD_F_DRV_P)
	End Sub
	'============================================================================
	' M-ServoドライバーデータのシミュレーションRUN(X相)
	'============================================================================
	Private Sub COMMAND_BUTTON_X_RUN_M_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_X_RUN_M.Click
		If Not CheckSpeed(TEXT_X_SPD.Text) Then Exit Sub
		If Not CheckPulse(TEXT_X_PLS.Text) Then Exit Sub
		Nmc_Speed(0, 1, Val(TEXT_X_SPD.Text)) 'スピード設定
        Nmc_Pulse_VB(0, 1, Val(TEXT_X_PLS.Text)) '距離設定
		Nmc_Command(0, 1, CMD_F_DRV_M)
	End Sub
	'============================================================================
	' M-ServoドライバーデータのシミュレーションRUN(X相)
	'============================================================================
	Private Sub COMMAND_BUTTON_X_RUN_P_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_X_RUN_P.Click
		If Not CheckSpeed(TEXT_X_SPD.Text) Then Exit Sub
		If Not CheckPulse(TEXT_X_PLS.Text) Then Exit Sub
		Nmc_Speed(0, 1, Val(TEXT_X_SPD.Text)) 'スピード設定
        Nmc_Pulse_VB(0, 1, Val(TEXT_X_PLS.Text)) '距離設定
		Nmc_Command(0, 1, CMD_F_DRV_P)
	End Sub
	'============================================================================
	' M-ServoドライバーデータのシミュレーションRUN(Y相)
	'============================================================================
	Private Sub COMMAND_BUTTON_Y_RUN_M_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_Y_RUN_M.Click
		If Not CheckSpeed(TEXT_Y_SPD.Text) Then Exit Sub
		If Not CheckPulse(TEXT_Y_PLS.Text) Then Exit Sub
		Nmc_Speed(0, 2, Val(TEXT_Y_SPD.Text)) 'スピード設定
        Nmc_Pulse_VB(0, 2, Val(TEXT_Y_PLS.Text)) '距離設定
		Nmc_Command(0, 2, CMD_F_DRV_M)
	End Sub
	'============================================================================
	' M-ServoドライバーデータのシミュレーションRUN(Y相)
	'============================================================================
	Private Sub COMMAND_BUTTON_Y_RUN_P_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_Y_RUN_P.Click
		If Not CheckSpeed(TEXT_Y_SPD.Text) Then Exit Sub
		If Not CheckPulse(TEXT_Y_PLS.Text) Then Exit Sub
		Nmc_Speed(0, 2, Val(TEXT_Y_SPD.Text)) 'スピード設定
        Nmc_Pulse_VB(0, 2, Val(TEXT_Y_PLS.Text)) '距離設定
		Nmc_Command(0, 2, CMD_F_DRV_P)
	End Sub
	'============================================================================
	' M-ServoドライバーデータのシミュレーションRUN(Z相)
	'============================================================================
	Private Sub COMMAND_BUTTON_Z_RUN_M_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_Z_RUN_M.Click
		If Not CheckSpeed(TEXT_Z_SPD.Text) Then Exit Sub
		If Not CheckPulse(TEXT_Z_PLS.Text) Then Exit Sub
		Nmc_Speed(0, 4, Val(TEXT_Z_SPD.Text)) 'スピード設定
        Nmc_Pulse_VB(0, 4, Val(TEXT_Z_PLS.Text)) '距離設定
		Nmc_Command(0, 4, CMD_F_DRV_M)
	End Sub
	'============================================================================
	' M-ServoドライバーデータのシミュレーションRUN(Z相)
	'============================================================================
	Private Sub COMMAND_BUTTON_Z_RUN_P_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_Z_RUN_P.Click
		If Not CheckSpeed(TEXT_Z_SPD.Text) Then Exit Sub
		If Not CheckPulse(TEXT_Z_PLS.Text) Then Exit Sub
		Nmc_Speed(0, 4, Val(TEXT_Z_SPD.Text)) 'スピード設定
        Nmc_Pulse_VB(0, 4, Val(TEXT_Z_PLS.Text)) '距離設定
		Nmc_Command(0, 4, CMD_F_DRV_P)
	End Sub
	'============================================================================
	' STOPボタン(U相)
	'============================================================================
	Private Sub COMMAND_U_STOP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_U_STOP.Click
		' The STOP handlers send a stop command with no input check, so they work whatever the
		' text boxes hold.
		Call Nmc_Command(0, 8, CMD_STOP_DEC) '減速停止指令送信
	End Sub
	'============================================================================
	' STOPボタン(X相)
	'============================================================================
	Private Sub COMMAND_X_STOP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_X_STOP.Click
		Call Nmc_Command(0, 1, CMD_STOP_DEC) '減速停止指令送信
	End Sub
	'============================================================================
	' STOPボタン(Y相)
	'============================================================================
	Private Sub COMMAND_Y_STOP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_Y_STOP.Click
		Call Nmc_Command(0, 2, CMD_STOP_DEC) '減速停止指令送信
	End Sub
	'============================================================================
	' STOPボタン(Z相)
	'============================================================================
	Private Sub COMMAND_Z_STOP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_Z_STOP.Click
		Call Nmc_Command(0, 4, CMD_STOP_DEC) '減速停止指令送信
	End Sub
	'-----------------------------
	' ロード時
	'-----------------------------
	Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Timer1 is enabled only after the open succeeds, so polling never begins on a device that
		' failed to open. On failure End ends the whole program at once.
		If MC8043P_Open() Then
			Timer1.Enabled = True
		Else
			End
		End If
	End Sub
	'-----------------------------
	' アンロード時
	'-----------------------------
	Private Sub Form1_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed
		' Runs after the form has closed, so it is paired with the successful open in Form1_Load.
		MC8043P_Close()
	End Sub
	''' <summary>
	''' These fields hold the last value shown on each label, per axis (x, y, z, u) and for the
	''' shared registers (all_). They start at 0 and persist between timer ticks.
	''' </summary>
	Dim z_lp As Integer
	Dim x_lp As Integer
	Dim y_lp As Integer
	Dim u_lp As Integer
	Dim all_rr4 As Integer
	Dim all_rr0 As Integer
	Dim all_rr5 As Integer
	Dim z_rr1 As Integer
	Dim x_rr1 As Integer
	Dim y_rr1 As Integer
	Dim u_rr1 As Integer
	Dim z_rr2 As Integer
	Dim x_rr2 As Integer
	Dim y_rr2 As Integer
	Dim u_rr2 As Integer
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		Dim RegData As Integer
		Dim LpData As Integer
		' The three shared registers are read with the device argument alone, while the per-axis
		' reads below also pass the axis value.
		RegData = Nmc_ReadReg0(0) ' RR0レジスタ読み込み
		' Comparing with the cached value skips rewriting the label when nothing changed, so
		' unchanged labels are not redrawn on each tick.
		If RegData <> all_rr0 Then
			LABEL_RR0.Text = ChgStrFromInt(RegData)
			all_rr0 = RegData
		End If
		RegData = Nmc_ReadReg4(0) ' RR4レジスタ読み込み
		If RegData <> all_rr4 Then
			LABEL_RR4.Text = ChgStrFromInt(RegData)
			all_rr4 = RegData
		End If
		RegData = Nmc_ReadReg5(0) ' RR5レジスタ読み込み
		If RegData <> all_rr5 Then
			LABEL_RR5.Text = ChgStrFromInt(RegData)
			all_rr5 = RegData
		End If

		'X軸---------------------
		RegData = Nmc_ReadReg1(0, 1) ' RR1レジスタ読み込み
		' Each axis block repeats the same pattern: read RR1, RR2 and the counter for that axis,
		' then update only the labels whose values differ from the cached fields.
		If RegData <> x_rr1 Then
			LABEL_X_RR1.Text = ChgStrFromInt(RegData)
			x_rr1 = RegData
		End If
		RegData = Nmc_ReadReg2(0, 1) ' RR2レジスタ読み込み
		If RegData <> x_rr2 Then
			LABEL_X_RR2.Text = ChgStrFromInt(RegData)
			x_rr2 = RegData
		End If
		' The counter is shown as a decimal number with CStr, not as a bit pattern like the
		' registers.
		LpData = Nmc_ReadLp(0, 1)
		If LpData <> x_lp Then
			' The cache is updated only together with the label, so label and field always agree
			' after each tick.
			LABEL_X_LP.Text = CStr(LpData)
			x_lp = LpData
		End If

		'Y軸---------------------
		RegData = Nmc_ReadReg1(0, 2) ' RR1レジスタ読み込み
		If RegData <> y_rr1 Then
			LABEL_Y_RR1.Text = ChgStrFromInt(RegData)
			y_rr1 = RegData
		End If
		RegData = Nmc_ReadReg2(0, 2) ' RR2レジスタ読み込み
		If RegData <> y_rr2 Then
			LABEL_Y_RR2.Text = ChgStrFromInt(RegData)
			y_rr2 = RegData
		End If
		LpData = Nmc_ReadLp(0, 2)
		If LpData <> y_lp Then
			LABEL_Y_LP.Text = CStr(LpData)
			y_lp = LpData
		End If

		'Z軸---------------------
		RegData = Nmc_ReadReg1(0, 4) ' RR1レジスタ読み込み
		If RegData <> z_rr1 Then
			LABEL_Z_RR1.Text = ChgStrFromInt(RegData)
			z_rr1 = RegData
		End If
		RegData = Nmc_ReadReg2(0, 4) ' RR2レジスタ読み込み
		If RegData <> z_rr2 Then
			LABEL_Z_RR2.Text = ChgStrFromInt(RegData)
			z_rr2 = RegData
		End If
		LpData = Nmc_ReadLp(0, 4)
		If LpData <> z_lp Then
			LABEL_Z_LP.Text = CStr(LpData)
			z_lp = LpData
		End If

		'U軸---------------------
		RegData = Nmc_ReadReg1(0, 8) ' RR1レジスタ読み込み
		If RegData <> u_rr1 Then
			LABEL_U_RR1.Text = ChgStrFromInt(RegData)
			u_rr1 = RegData
		End If
		RegData = Nmc_ReadReg2(0, 8) ' RR2レジスタ読み込み
		If RegData <> u_rr2 Then
			LABEL_U_RR2.Text = ChgStrFromInt(RegData)
			u_rr2 = RegData
		End If
		LpData = Nmc_ReadLp(0, 8)
		If LpData <> u_lp Then
			LABEL_U_LP.Text = CStr(LpData)
			u_lp = LpData
		End If
	End Sub
	'=================================
	' レジスタデータを文字列に変換
	'=================================
    Public Function ChgStrFromInt(ByVal IntData As Integer) As String
        ' Builds a 16-character bit picture, most significant bit first, with a full-width space
        ' between the high and low bytes. Any bits of IntData above bit 15 are ignored.
        Dim StrData As String
        Dim i As Short
        Dim BData As Integer
        StrData = ""
        For i = 15 To 0 Step -1
            ' 2 ^ i yields a Double, which is converted to the Integer mask; for i = 15 the mask
            ' is 32768.
            BData = 2 ^ i
            ' With Option Strict Off, a nonzero result of the bitwise And counts as True, so the
            ' test checks whether bit i is set.
            If IntData And BData Then
                StrData = StrData & "●"
            Else
                StrData = StrData & "○"
            End If
            If i = 8 Then StrData = StrData & "　" '全角スペース"　"
        Next
        ' The result always has 16 symbols plus the one separator, whatever the value, so the
        ' labels keep a fixed width.
        ChgStrFromInt = StrData
    End Function
End Class
