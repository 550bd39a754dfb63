' Drives a multi-axis motion board from a form: on load it opens board 0, hides controls for
' absent hardware according to the IC count and device ID, and starts Timer1. Each axis button
' checks its speed and pulse text with CheckSpeed and CheckPulse, then writes the speed, then the
' pulse count, then a start command for one axis on the IC picked by the control-array index.
' Timer1 polls the registers of each IC and relabels a value only when it has changed, drawing bit
' patterns with ChgStrFromInt. Port check boxes edit shared PortA, PortB and PortC masks and write
' the whole byte on each change, and closing the form stops the timer before closing the board.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Shared access point for the form. It creates a new Form1 on first use and again whenever the
	''' cached one has been disposed, so callers never get a disposed form back.
	''' </summary>
	Public Shared Property DefInstance() As Form1
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag is raised only while the constructor runs and is lowered as soon as it
				' returns.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New Form1()
				m_InitializingDefInstance = False
			End If
			' The getter returns through its own name, which yields the cached instance whether it
			' was just created or already existed.
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As Form1)
			' Assigning replaces the cached form outright, and the getter hands that form back
			' until it is disposed.
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	
	
	'**********************************************************************************
	'△多軸板(MC8000)の使い方 VB.NET言語 Sample △
	'----------------------------------------------------------------------------------
	'
	'	機能：	△各軸運転機能
	'	○Nmc_Speed				速度ﾃﾞｰﾀ設定コマンド
	'	○Nmc_Pulse				パルス数データ設定
	'	○Nmc_Command			不連続・連続運転(+・-)スタートコマンド
	'	○Nmc_Command			即停止コマンド
	'	○Nmc_ReadReg0			ジョブレジスタの読取
	'	○Nmc_ReadReg4			ステータスレジスタ0の読取
	'	○Nmc_ReadReg5			ステータスレジスタ1の読取
	'	○Nmc_ReadReg1			エラーレジスタの読取
	'	○Nmc_ReadReg2			トリガレジスタの読取
	'	○Nmc_ReadLp				ﾛｹｰｼｮﾝﾃﾞｰﾀレジスタの読取
	'
	'**********************************************************************************
	
	'----------------------------------------------------------------------------------
	'	入力値の範囲チェック
	'		PulseStr	:			パルス数
	'----------------------------------------------------------------------------------
	Private Function CheckPulse(ByRef PulseStr As String) As Boolean
		' Val reads leading numeric text, so "abc" or an empty box gives 0 and passes this check,
		' while "-5" is rejected.
		Dim pls As Double
		
		pls = Val(PulseStr)
		' The accepted range is 0 through 4294967295, which is 2^32 - 1, the largest unsigned
		' 32-bit value. Fractions are not rounded here, so "12.5" is accepted as it stands.
		If pls < 0 Or pls > 4294967295# Then
			MsgBox("距離が範囲外です。")
			' Returning False makes every run handler exit before anything is sent to the board,
			' so a bad distance never reaches the hardware.
			CheckPulse = False
		Else
			CheckPulse = True
		End If
	End Function
	
	'----------------------------------------------------------------------------------
	'	入力値の範囲チェック
	'		SpeedStr	:			速度
	'----------------------------------------------------------------------------------
	Private Function CheckSpeed(ByRef SpeedStr As String) As Boolean
		' Returns True only when the rounded value lies in 1..8000, and shows a message box on
		' failure so the caller can simply exit.
		Dim Speed As Double '速度ﾃﾞｰﾀ
		
		Speed = Math.Round(Val(SpeedStr))
		' Val returns a Double and Math.Round rounds it to a whole number, so "0.6" becomes 1 and
		' passes while "0.4" becomes 0 and fails. Empty or non-numeric text reads as 0 and is
		' rejected.
		If Speed < 1 Or Speed > 8000 Then
			MsgBox("速度が範囲外です。速度は、1～8000です。")
			CheckSpeed = False
		Else
			CheckSpeed = True
		End If
	End Function
	
	'----------------------------------------------------------------------------------
	'		X軸同時 Mボタン押下イベント
	'----------------------------------------------------------------------------------
	Private Sub COMMAND_BUTTON_X_RUN_M_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_X_RUN_M.Click
		' The control-array index, 0 or 1, doubles as the IC number passed as the second argument,
		' matching the loop index Timer1 uses. The third argument 1 selects X, and the Y, Z and U
		' handlers pass 2, 4 and 8, the same values the timer uses for each axis.
		Dim Index As Short = COMMAND_BUTTON_X_RUN_M.GetIndex(eventSender)
		
		'速度のチェック
		If Not CheckSpeed(TEXT_X_SPD(Index).Text) Then Exit Sub
		'パルス数のチェック
		If Not CheckPulse(TEXT_X_PLS(Index).Text) Then Exit Sub
		
		'速度データを主ジョブレジスタに設定
		Call Nmc_Speed(0, Index, 1, Val(TEXT_X_SPD(Index).Text))
		
		'パルス数を主ジョブレジスタに設定
		Call Nmc_Pulse_VB(0, Index, 1, Val(TEXT_X_PLS(Index).Text))
		
		'不連続運転(-)スタートコマンド発行
		Call Nmc_Command(0, Index, 1, &H21S)
	End Sub
	
	
	'----------------------------------------------------------------------------------
	'		X軸同時 Ｐボタン押下イベント
	'----------------------------------------------------------------------------------
	Private Sub COMMAND_BUTTON_X_RUN_P_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_X_RUN_P.Click
		' Both checks run before any write, so a rejected field leaves the board untouched instead
		' of half-configured. The start command goes last so that it runs with the speed and pulse
		' values just written. The value sent is Val of the raw text, not the rounded figure that
		' CheckSpeed tested.
		Dim Index As Short = COMMAND_BUTTON_X_RUN_P.GetIndex(eventSender)
		
		'速度のチェック
		If Not CheckSpeed(TEXT_X_SPD(Index).Text) Then Exit Sub
		'パルス数のチェック
		If Not CheckPulse(TEXT_X_PLS(Index).Text) Then Exit Sub
		
		'速度データを主ジョブレジスタに設定
		Call Nmc_Speed(0, Index, 1, Val(TEXT_X_SPD(Index).Text))
		
		'パルス数を主ジョブレジスタに設定
		Call Nmc_Pulse_VB(0, Index, 1, Val(TEXT_X_PLS(Index).Text))
		
		'不連続運転(+)スタートコマンド発行
		Call Nmc_Command(0, Index, 1, &H20S)
	End Sub
	
	'----------------------------------------------------------------------------------
	'		Y軸同時 Mボタン押下イベント
	'----------------------------------------------------------------------------------
	Private Sub COMMAND_BUTTON_Y_RUN_M_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_Y_RUN_M.Click
		' Same sequence as the X minus handler, with axis value 2.
		Dim Index As Short = COMMAND_BUTTON_Y_RUN_M.GetIndex(eventSender)
		
		'速度のチェック
		If Not CheckSpeed(TEXT_Y_SPD(Index).Text) Then Exit Sub
		'パルス数のチェック
		If Not CheckPulse(TEXT_Y_PLS(Index).Text) Then Exit Sub
		
		'速度データを主ジョブレジスタに設定
		Call Nmc_Speed(0, Index, 2, Val(TEXT_Y_SPD(Index).Text))
		
		'パルス数を主ジョブレジスタに設定
		Call Nmc_Pulse_VB(0, Index, 2, Val(TEXT_Y_PLS(Index).Text))
		
		'不連続運転(-)スタートコマンド発行
		Call Nmc_Command(0, Index, 2, &H21S)
	End Sub
	
	
	'----------------------------------------------------------------------------------
	'		Y軸同時 Ｐボタン押下イベント
	'----------------------------------------------------------------------------------
	Private Sub COMMAND_BUTTON_Y_RUN_P_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_Y_RUN_P.Click
		' Same sequence as the X plus handler, with axis value 2.
		Dim Index As Short = COMMAND_BUTTON_Y_RUN_P.GetIndex(eventSender)
		
		'速度のチェック
		If Not CheckSpeed(TEXT_Y_SPD(Index).Text) Then Exit Sub
		'パルス数のチェック
		If Not CheckPulse(TEXT_Y_PLS(Index).Text) Then Exit Sub
		
		'速度データを主ジョブレジスタに設定
		Call Nmc_Speed(0, Index, 2, Val(TEXT_Y_SPD(Index).Text))
		
		'パルス数を主ジョブレジスタに設定
		Call Nmc_Pulse_VB(0, Index, 2, Val(TEXT_Y_PLS(Index).Text))
		
		'不連続運転(+)スタートコマンド発行
		Call Nmc_Command(0, Index, 2, &H20S)
	End Sub
	
	'----------------------------------------------------------------------------------
	'		Z軸同時 Mボタン押下イベント
	'----------------------------------------------------------------------------------
	Private Sub COMMAND_BUTTON_Z_RUN_M_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_Z_RUN_M.Click
		' Same sequence as the X minus handler, with axis value 4.
		Dim Index As Short = COMMAND_BUTTON_Z_RUN_M.GetIndex(eventSender)
		
		'速度のチェック
		If Not CheckSpeed(TEXT_Z_SPD(Index).Text) Then Exit Sub
		'パルス数のチェック
		If Not CheckPulse(TEXT_Z_PLS(Index).Text) Then Exit Sub
		
		'速度データを主ジョブレジスタに設定
		Call Nmc_Speed(0, Index, 4, Val(TEXT_Z_SPD(Index).Text))
		
		'パルス数を主ジョブレジスタに設定
		Call Nmc_Pulse_VB(0, Index, 4, Val(TEXT_Z_PLS(Index).Text))
		
		'不連続運転(-)スタートコマンド発行
		Call Nmc_Command(0, Index, 4, &H21S)
	End Sub
	
	
	'----------------------------------------------------------------------------------
	'		Z軸同時 Ｐボタン押下イベント
	'----------------------------------------------------------------------------------
	Private Sub COMMAND_BUTTON_Z_RUN_P_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_Z_RUN_P.Click
		' Same sequence as the X plus handler, with axis value 4.
		Dim Index As Short = COMMAND_BUTTON_Z_RUN_P.GetIndex(eventSender)
		
		'速度のチェック
		If Not CheckSpeed(TEXT_Z_SPD(Index).Text) Then Exit Sub
		'パルス数のチェック
		If Not CheckPulse(TEXT_Z_PLS(Index).Text) Then Exit Sub
		
		'速度データを主ジョブレジスタに設定
		Call Nmc_Speed(0, Index, 4, Val(TEXT_Z_SPD(Index).Text))
		
		'パルス数を主ジョブレジスタに設定
		Call Nmc_Pulse_VB(0, Index, 4, Val(TEXT_Z_PLS(Index).Text))
		
		'不連続運転(+)スタートコマンド発行
		Call Nmc_Command(0, Index, 4, &H20S)
	End Sub
	
	'----------------------------------------------------------------------------------
	'		U軸同時 Mボタン押下イベント
	'----------------------------------------------------------------------------------
	Private Sub COMMAND_BUTTON_U_RUN_M_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_U_RUN_M.Click
		' Same sequence as the X minus handler, with axis value 8.
		Dim Index As Short = COMMAND_BUTTON_U_RUN_M.GetIndex(eventSender)
		
		'速度のチェック
		If Not CheckSpeed(TEXT_U_SPD(Index).Text) Then Exit Sub
		'パルス数のチェック
		If Not CheckPulse(TEXT_U_PLS(Index).Text) Then Exit Sub
		
		'速度データを主ジョブレジスタに設定
		Call Nmc_Speed(0, Index, 8, Val(TEXT_U_SPD(Index).Text))
		
		'パルス数を主ジョブレジスタに設定
		Call Nmc_Pulse_VB(0, Index, 8, Val(TEXT_U_PLS(Index).Text))
		
		'不連続運転(-)スタートコマンド発行
		Call Nmc_Command(0, Index, 8, &H21S)
	End Sub
	
	
	'----------------------------------------------------------------------------------
	'		U軸同時 Ｐボタン押下イベント
	'----------------------------------------------------------------------------------
	Private Sub COMMAND_BUTTON_U_RUN_P_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_U_RUN_P.Click
		' Same sequence as the X plus handler, with axis value 8.
		Dim Index As Short = COMMAND_BUTTON_U_RUN_P.GetIndex(eventSender)
		
		'速度のチェック
		If Not CheckSpeed(TEXT_U_SPD(Index).Text) Then Exit Sub
		'パルス数のチェック
		If Not CheckPulse(TEXT_U_PLS(Index).Text) Then Exit Sub
		
		'速度データを主ジョブレジスタに設定
		Call Nmc_Speed(0, Index, 8, Val(TEXT_U_SPD(Index).Text))
		
		'パルス数を主ジョブレジスタに設定
		Call Nmc_Pulse_VB(0, Index, 8, Val(TEXT_U_PLS(Index).Text))
		
		'不連続運転(+)スタートコマンド発行
		Call Nmc_Command(0, Index, 8, &H20S)
	End Sub
	
	'----------------------------------------------------------------------------------
	'		X軸同時 停止ボタン押下イベント
	'----------------------------------------------------------------------------------
	Private Sub COMMAND_X_STOP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_X_STOP.Click
		' Stop needs no input checks; it sends the stop command for X on the IC given by the
		' button's index.
		Dim Index As Short = COMMAND_X_STOP.GetIndex(eventSender)
		
		'即停止コマンド発行
		Call Nmc_Command(0, Index, 1, &H26S)
	End Sub
	
	'----------------------------------------------------------------------------------
	'		Y軸同時 停止ボタン押下イベント
	'----------------------------------------------------------------------------------
	Private Sub COMMAND_Y_STOP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_Y_STOP.Click
		' Stops axis value 2 on the IC chosen by the index.
		Dim Index As Short = COMMAND_Y_STOP.GetIndex(eventSender)
		
		'即停止コマンド発行
		Call Nmc_Command(0, Index, 2, &H26S)
	End Sub
	
	'----------------------------------------------------------------------------------
	'		Z軸同時 停止ボタン押下イベント
	'----------------------------------------------------------------------------------
	Private Sub COMMAND_Z_STOP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_Z_STOP.Click
		' Stops axis value 4 on the IC chosen by the index.
		Dim Index As Short = COMMAND_Z_STOP.GetIndex(eventSender)
		
		'即停止コマンド発行
		Call Nmc_Command(0, Index, 4, &H26S)
	End Sub
	
	'----------------------------------------------------------------------------------
	'		U軸同時 停止ボタン押下イベント
	'----------------------------------------------------------------------------------
	Private Sub COMMAND_U_STOP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_U_STOP.Click
		' Stops axis value 8 on the IC chosen by the index.
		Dim Index As Short = COMMAND_U_STOP.GetIndex(eventSender)
		
		'即停止コマンド発行
		Call Nmc_Command(0, Index, 8, &H26S)
	End Sub
	
	'フォームロードイベント
	Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		'ボード情報の初期化
		Call InitBdInfo()
		
		' ボードナンバーをタイトルに表示
		DefInstance.Text = DefInstance.Text & "　　[ ボード " & CStr(0) & " ]"
		
		'ボードオープン処理
		If MC_Open(0, 0) Then
			' Form1_Closed reads this flag to decide whether Nmc_Close must be called.
			gBdOpenFlg = True
			' With one IC only row 0 is usable, so the row-1 controls are switched off. The timer
			' loop likewise stops at index 0 because it runs to gIcCnt - 1.
			If (gIcCnt <= 1) Then
				'1台の場合、ボードナンバー2の入力は不要
				Call EnableCtrl_B(False)
			End If
			' The port check boxes stay enabled only when gDeviceID equals one of these two
			' values; any other ID disables all of them.
			If (gDeviceID <> -24451) And (gDeviceID <> -24368) Then
				'汎用I/Oコントロールが無い場合
				Call EnableCtrl_PortABC(False)
			End If
			' The timer starts only after a successful open, so Timer1_Tick never reads registers
			' from a board that is not open.
			Timer1.Enabled = True
		Else
			' If the open fails, End terminates the application at once, so none of the handlers
			' can run without a board.
			gBdOpenFlg = False
			End
		End If
	End Sub
	
	'コントロールEnabled/Disableの設定 (ボードナンバー2の使用可/不可)
	'bEnable  :   使用するか否か
	Private Sub EnableCtrl_B(ByVal bEnable As Boolean)
		'テキストボックス:速度
		TEXT_X_SPD(1).Enabled = bEnable
		' EnableCtrl_B switches every control in row 1 (speed and pulse boxes, the +, stop and -
		' buttons, and the status labels) together, so none of them can address a second IC that
		' is absent. A control added to row 1 needs a line here too.
		TEXT_Y_SPD(1).Enabled = bEnable
		TEXT_Z_SPD(1).Enabled = bEnable
		TEXT_U_SPD(1).Enabled = bEnable
		
		'テキストボックス:パルス数
		TEXT_X_PLS(1).Enabled = bEnable
		TEXT_Y_PLS(1).Enabled = bEnable 
		TEXT_Z_PLS(1).Enabled = bEnable
		TEXT_U_PLS(1).Enabled = bEnable
		
		
		'ボタン:+
		COMMAND_BUTTON_X_RUN_P(1).Enabled = bEnable
		COMMAND_BUTTON_Y_RUN_P(1).Enabled = bEnable
		COMMAND_BUTTON_Z_RUN_P(1).Enabled = bEnable
		COMMAND_BUTTON_U_RUN_P(1).Enabled = bEnable
		
		'ボタン:停止
		COMMAND_X_STOP(1).Enabled = bEnable
		COMMAND_Y_STOP(1).Enabled = bEnable
		COMMAND_Z_STOP(1).Enabled = bEnable
		COMMAND_U_STOP(1).Enabled = bEnable
		
		'ボタン:-
		COMMAND_BUTTON_X_RUN_M(1).Enabled = bEnable
		COMMAND_BUTTON_Y_RUN_M(1).Enabled = bEnable
		COMMAND_BUTTON_Z_RUN_M(1).Enabled = bEnable
		COMMAND_BUTTON_U_RUN_M(1).Enabled = bEnable
		
		
		'ラベル: CMR
		LABEL_X_RR1(1).Enabled = bEnable
		LABEL_Y_RR1(1).Enabled = bEnable
		LABEL_Z_RR1(1).Enabled = bEnable
		LABEL_U_RR1(1).Enabled = bEnable
		
		'ラベル: ERR
		LABEL_X_RR2(1).Enabled = bEnable
		LABEL_Y_RR2(1).Enabled = bEnable
		LABEL_Z_RR2(1).Enabled = bEnable
		LABEL_U_RR2(1).Enabled = bEnable
		
		'ラベル: 位置
		LABEL_X_LP(1).Enabled = bEnable
		LABEL_Y_LP(1).Enabled = bEnable
		LABEL_Z_LP(1).Enabled = bEnable
		LABEL_U_LP(1).Enabled = bEnable
		
		'ラベル：制御レジスタ、ステータスレジスタ0、ステータスレジスタ1
		LABEL_RR0(1).Enabled = bEnable
		LABEL_RR4(1).Enabled = bEnable
		LABEL_RR5(1).Enabled = bEnable
		
	End Sub
	
	'コントロールEnabled/Disableの設定 (汎用I/Oボード存在チェック)
	'bEnable  :   使用するか否か
	Private Sub EnableCtrl_PortABC(ByVal bEnable As Boolean)
		' Walks indices 0 to 7, one check box per bit of each port byte, and sets all three ports
		' together.
		Dim Index As Short
		
		'チェックボックス Portの設定
		For Index = 0 To 7
			CHECK_PortA(Index).Enabled = bEnable
			CHECK_PortB(Index).Enabled = bEnable
			CHECK_PortC(Index).Enabled = bEnable
		Next Index
	End Sub
	
	'フォームクローズイベント
	Private Sub Form1_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed
		'ボードオープンされていれば
		If gBdOpenFlg Then
			'ループ停止
			Timer1.Enabled = False
			
			'ボードをクローズする
			Call Nmc_Close(0)
			' Timer1 is disabled before Nmc_Close, so no tick can read a board that is closing.
			' Clearing the flag makes a second Closed event skip the close call.
			gBdOpenFlg = False
		End If
	End Sub
	
	'----------------------------------------------------------------------------------
	'		タイマー
	'----------------------------------------------------------------------------------
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		
		' Static arrays keep the last value shown for each register between ticks. Each has two
		' entries, indexed by the IC number i, which is 0 or 1.
		Static bBefRR0(1) As Integer 'RR0
		Static bBefRR4(1) As Integer 'RR4
		Static bBefRR5(1) As Integer 'RR5
		Static bBefRX1(1) As Integer 'RX1
		Static bBefRY1(1) As Integer 'RY1
		Static bBefRZ1(1) As Integer 'RZ1
		Static bBefRU1(1) As Integer 'RU1
		Static bBefRX2(1) As Integer 'RX2
		Static bBefRY2(1) As Integer 'RY2
		Static bBefRZ2(1) As Integer 'RZ2
		Static bBefRU2(1) As Integer 'RU2
		Static bBefLPX(1) As Integer 'LPX
		Static bBefLPY(1) As Integer 'LPY
		Static bBefLPZ(1) As Integer 'LPZ
		Static bBefLPU(1) As Integer 'LPU
		
		' Index is not used in this method.
		Dim Index As Short
		Dim i As Integer
		' Each read follows one pattern: compare with the stored value, and rewrite the label and
		' the store only on a change, so the labels are not redrawn on every tick.
		Dim ret As Integer
		
		'全てのボードのレジスタ監視
		For i = 0 To gIcCnt - 1		'ボードループ
			'ジョブレジスタの読取
			ret = Nmc_ReadReg0(0, i)
			'前回と同じリード値でなければコントロールに表示
			If (ret <> bBefRR0(i)) Then
				' Register values are shown as a bit pattern, while the location labels below use
				' CStr to show a plain number.
				LABEL_RR0(i).Text = ChgStrFromInt(ret)
				bBefRR0(i) = ret
			End If
			
			'ステータスレジスタ0の読取
			' (DM1000/1100は対応していない)
			ret = Nmc_ReadReg4(0, i)
			'前回と同じリード値でなければコントロールに表示
			If (ret <> bBefRR4(i)) Then
				LABEL_RR4(i).Text = ChgStrFromInt(ret)
				bBefRR4(i) = ret
			End If
			
			'ステータスレジスタ1の読取
			' (DM1000/1100は対応していない)
			ret = Nmc_ReadReg5(0, i)
			'前回と同じリード値でなければコントロールに表示
			If (ret <> bBefRR5(i)) Then
				LABEL_RR5(i).Text = ChgStrFromInt(ret)
				bBefRR5(i) = ret
			End If
			
			'Xの各軸状態を表示するかチェック
			'エラーレジスタの読取
			ret = Nmc_ReadReg1(0, i, 1)
			'前回と同じリード値でなければコントロールに表示
			If (ret <> bBefRX1(i)) Then
				' The axis argument 1 matches the value the X buttons send, so these labels show
				' the state of the axis those buttons drive.
				LABEL_X_RR1(i).Text = ChgStrFromInt(ret)
				bBefRX1(i) = ret
			End If
			
			'トリガレジスタの読取
			ret = Nmc_ReadReg2(0, i, 1)
			'前回と同じリード値でなければコントロールに表示
			If (ret <> bBefRX2(i)) Then
				LABEL_X_RR2(i).Text = ChgStrFromInt(ret)
				bBefRX2(i) = ret
			End If
			
			'ﾛｹｰｼｮﾝﾃﾞｰﾀレジスタの読取
			ret = Nmc_ReadLp(0, i, 1)
			'前回と同じリード値でなければコントロールに表示
			If (ret <> bBefLPX(i)) Then
				' The position is shown in decimal because it is a count, not a set of flags.
				LABEL_X_LP(i).Text = CStr(ret)
				bBefLPX(i) = ret
			End If
			
			
			'Yの各軸状態を表示するかチェック
			'エラーレジスタの読取
			ret = Nmc_ReadReg1(0, i, 2)
			'前回と同じリード値でなければコントロールに表示
			If (ret <> bBefRY1(i)) Then
				' Y uses axis value 2, the same value the Y buttons send.
				LABEL_Y_RR1(i).Text = ChgStrFromInt(ret)
				bBefRY1(i) = ret
			End If
			
			'トリガレジスタの読取
			ret = Nmc_ReadReg2(0, i, 2)
			'前回と同じリード値でなければコントロールに表示
			If (ret <> bBefRY2(i)) Then
				LABEL_Y_RR2(i).Text = ChgStrFromInt(ret)
				bBefRY2(i) = ret
			End If
			
			'ﾛｹｰｼｮﾝﾃﾞｰﾀレジスタの読取
			ret = Nmc_ReadLp(0, i, 2)
			'前回と同じリード値でなければコントロールに表示
			If (ret <> bBefLPY(i)) Then
				LABEL_Y_LP(i).Text = CStr(ret)
				bBefLPY(i) = ret
			End If
			
			
			'Zの各軸状態を表示するかチェック
			'エラーレジスタの読取
			ret = Nmc_ReadReg1(0, i, 4)
			'前回と同じリード値でなければコントロールに表示
			If (ret <> bBefRZ1(i)) Then
				' Z uses axis value 4, the same value the Z buttons send.
				LABEL_Z_RR1(i).Text = ChgStrFromInt(ret)
				bBefRZ1(i) = ret
			End If
			
			'トリガレジスタの読取
			ret = Nmc_ReadReg2(0, i, 4)
			'前回と同じリード値でなければコントロールに表示
			If (ret <> bBefRZ2(i)) Then
				LABEL_Z_RR2(i).Text = ChgStrFromInt(ret)
				bBefRZ2(i) = ret
			End If
			
			'ﾛｹｰｼｮﾝﾃﾞｰﾀレジスタの読取
			ret = Nmc_ReadLp(0, i, 4)
			'前回と同じリード値でなければコントロールに表示
			If (ret <> bBefLPZ(i)) Then
				LABEL_Z_LP(i).Text = CStr(ret)
				bBefLPZ(i) = ret
			End If
			
			
			'Uの各軸状態を表示するかチェック
			'エラーレジスタの読取
			ret = Nmc_ReadReg1(0, i, 8)
			'前回と同じリード値でなければコントロールに表示
			If (ret <> bBefRU1(i)) Then
				' U uses axis value 8, the same value the U buttons send.
				LABEL_U_RR1(i).Text = ChgStrFromInt(ret)
				bBefRU1(i) = ret
			End If
			
			'トリガレジスタの読取
			ret = Nmc_ReadReg2(0, i, 8)
			'前回と同じリード値でなければコントロールに表示
			If (ret <> bBefRU2(i)) Then
				LABEL_U_RR2(i).Text = ChgStrFromInt(ret)
				bBefRU2(i) = ret
			End If
			
			'ﾛｹｰｼｮﾝﾃﾞｰﾀレジスタの読取
			ret = Nmc_ReadLp(0, i, 8)
			'前回と同じリード値でなければコントロールに表示
			If (ret <> bBefLPU(i)) Then
				LABEL_U_LP(i).Text = CStr(ret)
				bBefLPU(i) = ret
			End If
			
		Next i: '次のボードの処理へ
		
	End Sub
	
	'リードデータを BIT文字列に変換し、戻す
	Public Function ChgStrFromInt(ByRef IntData As Integer) As String
		' ChgStrFromInt builds the pattern from bit 15 down to bit 0, so the most significant bit
		' is printed first. Bits above 15 are not shown.
		Dim Index As Short
		Dim MyditData As Integer
		Dim TmpStr As String
		
		TmpStr = ""
		
		For Index = 15 To 0 Step -1
			' 2 ^ Index is a Double power, so CInt turns it back into an integer mask, for example
			' 2 ^ 15 = 32768.
			MyditData = CInt(2 ^ Index)
			'チェックするBITがONならば●をセット
			If (IntData And MyditData) <> 0 Then
				TmpStr = TmpStr & "●"
			Else
				'確認するBITがOFFならば○をセット
				TmpStr = TmpStr & "○"
			End If
			'上位8BITと下位8BITの間に空白を入れる
			If Index = 8 Then
				' A full-width space is added after bit 8, which splits the 16 marks into an upper
				' and a lower group of eight.
				TmpStr = TmpStr & "　"
			End If
		Next Index
		
		' The result is always 16 marks plus one separator.
		ChgStrFromInt = TmpStr
	End Function
	
	'----------------------------------------------------------------------------------
	'		ポートA イベントプロシージャ
	'----------------------------------------------------------------------------------
	Private Sub CHECK_PortA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHECK_PortA.CheckedChanged
		Dim Index As Short = CHECK_PortA.GetIndex(sender)
		Dim bitpos As Integer '対象BITパターン
		
		' Index runs from 0 to 7, giving masks 1 to 128. For example, index 3 gives 8, and
		' checking it when PortA is 5 makes PortA 13.
		bitpos = CInt(2 ^ Index)
		
		' Or sets only this bit and And Not clears only this bit, so the other seven output bits
		' keep their state.
		If (CHECK_PortA(Index).Checked = True) Then
			'ビットON 'ﾎﾟｰﾄA出力データに対象BIT位置を足す
			PortA = PortA Or bitpos
		Else
			'ビットOFF 'ﾎﾟｰﾄA出力データより対象BIT位置を引く
			PortA = PortA And Not bitpos
		End If
		
		'汎用I/O出力:ﾎﾟｰﾄA
		Call MC_Out_PortA(0, PortA)
	End Sub
	
	'----------------------------------------------------------------------------------
	'		ポートB イベントプロシージャ
	'----------------------------------------------------------------------------------
	Private Sub CHECK_PortB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHECK_PortB.CheckedChanged
		Dim Index As Short = CHECK_PortB.GetIndex(sender)
		Dim bitpos As Integer '対象BITパターン
		
		' Same bit arithmetic as port A, applied to PortB.
		bitpos = CInt(2 ^ Index)
		
		If (CHECK_PortB(Index).Checked = True) Then
			'ビットON 'ﾎﾟｰﾄB出力データに対象BIT位置を足す
			PortB = PortB Or bitpos
		Else
			'ビットOFF 'ﾎﾟｰﾄB出力データより対象BIT位置を引く
			PortB = PortB And Not bitpos
		End If
		
		'汎用I/O出力:ﾎﾟｰﾄB
		Call MC_Out_PortB(0, PortB)
	End Sub
	
	'----------------------------------------------------------------------------------
	'		ポートC イベントプロシージャ
	'----------------------------------------------------------------------------------
	Private Sub CHECK_PortC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHECK_PortC.CheckedChanged
		Dim Index As Short = CHECK_PortC.GetIndex(sender)
		Dim bitpos As Integer '対象BITパターン
		
		' Same bit arithmetic as port A, applied to PortC.
		bitpos = CInt(2 ^ Index)
		
		If (CHECK_PortC(Index).Checked = True) Then
			'ビットON 'ﾎﾟｰﾄC出力データに対象BIT位置を足す
			PortC = PortC Or bitpos
		Else
			'ビットOFF 'ﾎﾟｰﾄC出力データより対象BIT位置を引く
			PortC = PortC And Not bitpos
		End If
		
		'汎用I/O出力:ﾎﾟｰﾄC
		Call MC_Out_PortC(0, PortC)
	End Sub
End Class
