' Drives a multi-axis motion-control board from one Windows form. On load, the form opens the
' board, warns if the IC type differs, and starts a polling timer. Each of the four run buttons
' programs some axes' range, acceleration, speeds, pulse counts, compare registers and sync modes,
' then issues a drive command. The stop button clears every sync mode and decelerates all axes.
' Each tick, the timer shows the X, Y, Z and U logical position counters and sync buffers. Closing
' the form resets and closes the board; every board call passes gBdNo and gStNo.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Diagnostics
Namespace VBSampleH
Friend Class FormH
	Inherits System.Windows.Forms.Form
	'**************************************************************************
	'*	6-1	1.「同期動作」
	'	実行方法…実行ボタンを押す
	'	1.Y軸の位置が15000となった時点でZ軸の定量ドライブを開始する。
	'	2.X軸の位置が-320000となった時点でY軸とZ軸を停止する。
	'	3.XIN3が立ち下がった時点の位置をセーブする。
	'*
	'*	6-3　4.「連続動作と同期動作」
	'	実行方法…実行ボタンを押す
	'	X軸で速度3000で定速ドライブを連続的に行う。
	'	Y軸で速度3000で定速ドライブを連続的に行う。
	'	移動している状態からXIN3が立ち下がった時点まで両軸とも減速し、XIN3が立ち下がっ
	'	た時点の位置をセーブする
	'**************************************************************************
	Private Shared m_vb6FormDefInstance As FormH
	''' <summary>
	''' True only while the DefInstance getter is constructing a form, so the constructor adopts
	''' that instance as the default.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean
	''' <summary>
	''' Set only after a successful open; the close handler resets and closes the board only when it
	''' is set, then clears it so this runs once.
	''' </summary>
	Dim gBdOpenFlg As Boolean

	<System.STAThread()> Public Shared Sub Main()
		System.Windows.Forms.Application.Run(My.Forms.FormH)
	End Sub

	Public Sub New()
		MyBase.New()
		' The first instance becomes the default, either when DefInstance builds it or when FormH
		' declares the entry point; a reflection failure is swallowed and leaves no default.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					'スタートアップ フォームについては、最初に作成されたインスタンスが既定インスタンスになります。
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		InitializeComponent()
	End Sub

	Public Shared Property DefInstance() As FormH
		Get
			' A disposed default, such as a closed form, is replaced by a fresh instance on the
			' next read.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New FormH()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As FormH)
			m_vb6FormDefInstance = Value
		End Set
	End Property
	
	'ボードオープン処理を行う
	Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
        ' Only indexes 0 and 1 are filled, and only index 0 ever appears in the caption.
        Dim IcNames(2) As String
		
		'他の同一プログラムの実行をキャンセルする
        If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
            End  '同一処理プログラムが起動されたときは、終了する。
        End If
		'ボードパラメータの設定
		InitBdInfo()
		'MCX314AS ボードオープン処理
		If MC_Open(0, 0) = True Then
			' The flag is set before the IC check, so a board with the wrong IC is still reset and
			' closed when the form closes.
			gBdOpenFlg = True
			' The warning does not stop the program; the user is only told to exit.
			If gIcName <> IC_MCX314AS Then
                MsgBox("このボードは " & gBoardName & " です。同期動作機能がありません。" & vbCr & "サンプルプログラムを終了して下さい。", MsgBoxStyle.Exclamation)
			End If
			'ボード名の設定（画面表示用）
			IcNames(0) = "IC-A"
			IcNames(1) = "IC-B"
			'		ボード個数が2個以上であればボードICの表示を行う
			If gIcCnt >= 2 Then
				DefInstance.Text = DefInstance.Text & "　　[ ボード " & gBdNo & " ]  " & gBoardName & " ( " & IcNames(0) & " )"
			Else
				DefInstance.Text = DefInstance.Text & "　　[ ボード " & gBdNo & " ]  " & gBoardName
			End If
			
			' The timer starts only after a successful open, so ticks never read an unopened
			' board.
			Call SetButtonStateForIdle()
            Timer1.Enabled = True
		Else
			' With the flag left False, the close handler skips reset and close.
			gBdOpenFlg = False
			'終了
            End
		End If
		
	End Sub
	'フォームが閉じられる時にMC_Resetを行ってからMC_Closeを行う（フォームが閉じられる時の処理）
	Private Sub Form1_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		If gBdOpenFlg = True Then
			' The timer is stopped first so no tick reads the board after it is closed.
			Timer1.Enabled = False
			Call Nmc_Reset(gBdNo, gStNo)
			Call Nmc_Close(gBdNo)
			gBdOpenFlg = False
		End If
	End Sub
	'論理位置カウンタのクリア処理
	Private Sub COMMAND_BUTTON_CLEAR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_CLEAR.Click
		' OR-ing the axis bits clears all four axes' counters to 0 in one call.
		Call Nmc_Lp(gBdNo, gStNo, AXS_X Or AXS_Y Or AXS_Z Or AXS_U, 0)
	End Sub
	
	' サンプル１．
	' Y軸が位置15000となった時点でZ軸の定量ドライブを開始する。
	Private Sub COMMAND_BUTTON_EXP1_RUN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_EXP1_RUN.Click
		
		' Only Y is commanded; Y runs 50000 pulses, and when its counter passes compare P at 15000
		' the sync mode starts Z. Counters are cleared before the sync modes and drive, so 15000
		' is measured from zero.
		Call SetButtonStateForRun()
		
		'レンジ設定
		Call Nmc_Range(gBdNo, gStNo, AXS_Y Or AXS_Z, 800000)
		'加・減速度設定
		Call Nmc_Acc(gBdNo, gStNo, AXS_Y Or AXS_Z, 400)
		
		'初速度設定
		Call Nmc_StartSpd(gBdNo, gStNo, AXS_Y Or AXS_Z, 50)
		'速度設定
		Call Nmc_Speed(gBdNo, gStNo, AXS_Y Or AXS_Z, 3000)
		
		'パルスドライブのパルス数を設定
		Call Nmc_Pulse_VB(gBdNo, gStNo, AXS_Y, 50000)
		' Z's 10000-pulse count is set in advance because Z is started by the sync action, not by
		' a command.
		Call Nmc_Pulse_VB(gBdNo, gStNo, AXS_Z, 10000)
		
		'比較レジスタP設定
		Call Nmc_CompP(gBdNo, gStNo, AXS_Y, 15000)
		
		' 論理位置カウンタクリア
		Call Nmc_Lp(gBdNo, gStNo, AXS_Y Or AXS_Z, 0)
		
		'比較レジスタPによる同期モードを設定（タイミングPRが“立下り”、同期信号OUTB出力機能を“有効”「8193」)
		Call Nmc_SyncMode(gBdNo, gStNo, AXS_Y, 8193, 0)
		'Z軸の同期モードを設定
		Call Nmc_SyncMode(gBdNo, gStNo, AXS_Z, 0, 1)
		
		'Yのみ定量パルスドライブ（＋方向）の指令
		Call Nmc_Command(gBdNo, gStNo, AXS_Y, CMD_F_DRV_P)
		
	End Sub
	
	' サンプル２．
	' X軸が位置-320000となった時点でY軸とZ軸を停止する。
	Private Sub COMMAND_BUTTON_EXP2_RUN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_EXP2_RUN.Click
		
		' X drives 500000 pulses in the minus direction from 0, so it passes -320000 well before
		' finishing. Y and Z are commanded first, so they are already moving when X's compare M
		' stops them.
		Call SetButtonStateForRun()
		
		'レンジ設定
		Call Nmc_Range(gBdNo, gStNo, AXS_X Or AXS_Y Or AXS_Z, 800000)
		'加・減速度設定
		Call Nmc_Acc(gBdNo, gStNo, AXS_X Or AXS_Y Or AXS_Z, 400)
		'初速度設定
		Call Nmc_StartSpd(gBdNo, gStNo, AXS_X Or AXS_Y Or AXS_Z, 50)
		'速度設定
		Call Nmc_Speed(gBdNo, gStNo, AXS_X Or AXS_Y Or AXS_Z, 3000)
		
		'パルスドライブのパルス数を設定
		Call Nmc_Pulse_VB(gBdNo, gStNo, AXS_X, 500000)
		
		'比較レジスタMを設定
		Call Nmc_CompM(gBdNo, gStNo, AXS_X, -320000)
		
		' 論理位置カウンタクリア
		Call Nmc_Lp(gBdNo, gStNo, AXS_X, 0)
		
		'比較レジスタMによる外部停止信号（SSTOP）を有効にする（タイミングMRが立ち上りで、SSTOP が有 効「00100000 00000100」「24580」(&H6004)）
		Call Nmc_SyncMode(gBdNo, gStNo, AXS_X, &H6004, 0)
		'外部停止信号（STOP）が入力された場合、指令を減速停止にする（STOPM が減速停止「00000000 00010000」「16」(&H10)）
		Call Nmc_SyncMode(gBdNo, gStNo, AXS_Y Or AXS_Z, 0, &H10)
		
		'Y,Z軸を＋方向連続パルスドライブ
		Call Nmc_Command(gBdNo, gStNo, AXS_Y Or AXS_Z, CMD_C_DRV_P)
		'X軸を－方向定量パルスドライブ
		Call Nmc_Command(gBdNo, gStNo, AXS_X, CMD_F_DRV_M)
	End Sub
	
	' サンプル３．
	' XIN3が立ち下がった時点の位置をセーブする。
	Private Sub COMMAND_BUTTON_EXP3_RUN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_EXP3_RUN.Click
		
		' No pulse counts are set because all three axes run continuous drives until the XIN3
		' falling edge on X stops them. The saved position appears in the sync-buffer labels.
		Call SetButtonStateForRun()
		
		'レンジ設定
		Call Nmc_Range(gBdNo, gStNo, AXS_X Or AXS_Y Or AXS_Z, 800000)
		'加・減速度設定
		Call Nmc_Acc(gBdNo, gStNo, AXS_X Or AXS_Y Or AXS_Z, 400)
		'初速度設定
		Call Nmc_StartSpd(gBdNo, gStNo, AXS_X Or AXS_Y Or AXS_Z, 50)
		'速度設定
		Call Nmc_Speed(gBdNo, gStNo, AXS_X Or AXS_Y Or AXS_Z, 3000)
		
		' 論理位置カウンタクリア
		Call Nmc_Lp(gBdNo, gStNo, AXS_X Or AXS_Y Or AXS_Z, 0)
		
		'外部信号入力(XIN3)の立ち下がりがタイミング信号となり、指令が減速停止、初速度停止となる（タイミング信号=XIN3、タイミング信号立ち下がり、指令を減速停止にする、初速度 位置への3段階停止)
		Call Nmc_SyncMode(gBdNo, gStNo, AXS_X, &H6080, &H40)
		'タイミング信号の入力で、指令を減速停止にする設定
		Call Nmc_SyncMode(gBdNo, gStNo, AXS_Y Or AXS_Z, 0, &H40)
		
		'X,Y,Z軸を＋方向連続パルスドライブ
		Call Nmc_Command(gBdNo, gStNo, AXS_X Or AXS_Y Or AXS_Z, CMD_C_DRV_P)
		
	End Sub
	
	' サンプル４．
	' 移動している状態からXIN3が立ち下がった時点まで両軸とも減速し、
	'XIN3が立ち下がった時点の位置をセーブする。
	Private Sub COMMAND_BUTTON_EXP4_RUN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_EXP4_RUN.Click
		
		' Only X is configured here; it runs a 15000-pulse drive after its sync mode and registers
		' 6 and 7 are written.
		Call SetButtonStateForRun()
		
		'レンジ設定
		Call Nmc_Range(gBdNo, gStNo, AXS_X, 800000)
		'加・減速度設定
		Call Nmc_Acc(gBdNo, gStNo, AXS_X, 400)
		'初速度設定
		Call Nmc_StartSpd(gBdNo, gStNo, AXS_X, 50)
		'速度設定
		Call Nmc_Speed(gBdNo, gStNo, AXS_X, 3000)
		
		'論理位置カウンタのクリア
		Call Nmc_Lp(gBdNo, gStNo, AXS_X, 0)
		
		'パルスドライブのパルス数を設定
		Call Nmc_Pulse_VB(gBdNo, gStNo, AXS_X, 15000)
		
		'モード設定
		Call Nmc_SyncMode(gBdNo, gStNo, AXS_X, &H20, &H402)
		'比較レジスタ6、7設定
		Call Nmc_WriteReg6(gBdNo, gStNo, 5000)
		' Both registers are written before the drive command, so they hold their values when X
		' starts.
		Call Nmc_WriteReg7(gBdNo, gStNo, 0)
		
		'Xのみ定量パルスドライブ（＋方向）の指令
		Call Nmc_Command(gBdNo, gStNo, AXS_X, CMD_F_DRV_P)
		
	End Sub
	
	'停止ボタンを押したときの処理
	Private Sub COMMAND_BUTTON_STOP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_STOP.Click
		'各軸を直接、減速停止
		Call Nmc_SyncMode(gBdNo, gStNo, AXS_X Or AXS_Y Or AXS_Z Or AXS_U, 0, 0)
		' Sync modes on all four axes are cleared first, so no action set by an earlier sample
		' remains after the stop.
		Call Nmc_Command(gBdNo, gStNo, _
				AXS_X Or AXS_Y Or AXS_Z Or AXS_U, _
				CMD_STOP_DEC)
		' Buttons return to idle as soon as the stop is issued, without waiting for the axes to
		' finish decelerating.
		Call SetButtonStateForIdle()
		
	End Sub
	
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        ' Static locals keep the last shown values between ticks. They start at 0, so a reading of
        ' 0 leaves a label's initial text unchanged.
        Static backupLp_U, backupLp_Z, backupLp_Y, backupLp_X As Integer
        Static backupSb_U, backupSb_Z, backupSb_Y, backupSb_X As Integer

		' All eight reads follow the same pattern: read, compare with the stored value, and update
		' the label and store only on change.
		Dim CurData As Integer
        '------ 論理位置カウンタ・同期バッファレジスタを読み込む(Int型) ------
        '論理位置カウンタとバッファレジスタを読む

		' 論理位置カウンタ比較
		CurData = Nmc_ReadLp(gBdNo, gStNo, AXS_X)
		If CurData <> backupLp_X Then
            'X軸論理位置カウンタデータラベルに表示する。
			LABEL_X_LP.Text = CStr(CurData)
			backupLp_X = CurData
		End If
		CurData = Nmc_ReadLp(gBdNo, gStNo, AXS_Y)
		If CurData <> backupLp_Y Then
            'Y軸論理位置カウンタデータラベルに表示する。
			LABEL_Y_LP.Text = CStr(CurData)
			backupLp_Y = CurData
		End If
		CurData = Nmc_ReadLp(gBdNo, gStNo, AXS_Z)
		If CurData <> backupLp_Z Then
            'Z軸論理位置カウンタデータラベルに表示する。
			LABEL_Z_LP.Text = CStr(CurData)
			backupLp_Z = CurData
		End If
		CurData = Nmc_ReadLp(gBdNo, gStNo, AXS_U)
		If CurData <> backupLp_U Then
            'U軸論理位置カウンタデータラベルに表示する。
			LABEL_U_LP.Text = CStr(CurData)
			backupLp_U = CurData
		End If
		
		' 同期バッファレジスタ比較
		CurData = Nmc_ReadSyncBuff(gBdNo, gStNo, AXS_X)
		If CurData <> backupSb_X Then
            'X軸同期バッファレジスタデータラベルに表示する。
			LABEL_X_SB.Text = CStr(CurData)
			backupSb_X = CurData
		End If
		CurData = Nmc_ReadSyncBuff(gBdNo, gStNo, AXS_Y)
		If CurData <> backupSb_Y Then
            'Y軸同期バッファレジスタデータラベルに表示する。
			LABEL_Y_SB.Text = CStr(CurData)
			backupSb_Y = CurData
		End If
		CurData = Nmc_ReadSyncBuff(gBdNo, gStNo, AXS_Z)
		If CurData <> backupSb_Z Then
            'Z軸同期バッファレジスタデータラベルに表示する。
			LABEL_Z_SB.Text = CStr(CurData)
			backupSb_Z = CurData
		End If
		CurData = Nmc_ReadSyncBuff(gBdNo, gStNo, AXS_U)
		If CurData <> backupSb_U Then
            'U軸同期バッファレジスタデータラベルに表示する。
			LABEL_U_SB.Text = CStr(CurData)
			backupSb_U = CurData
		End If
        '-----------------------------------------------------------------
	End Sub
	
	''' <summary>
	''' Only stop stays enabled during a run, so another sample or a counter clear cannot be started
	''' over an active setup.
	''' </summary>
	Private Sub SetButtonStateForRun()
		COMMAND_BUTTON_EXP1_RUN.Enabled = False
		COMMAND_BUTTON_EXP2_RUN.Enabled = False
		COMMAND_BUTTON_EXP3_RUN.Enabled = False
		COMMAND_BUTTON_EXP4_RUN.Enabled = False
		COMMAND_BUTTON_CLEAR.Enabled = False
		COMMAND_BUTTON_STOP.Enabled = True
	End Sub
	
	''' <summary>
	''' This is the inverse of the run state; the stop handler and a successful load are the only
	''' callers.
	''' </summary>
	Private Sub SetButtonStateForIdle()
		COMMAND_BUTTON_EXP1_RUN.Enabled = True
		COMMAND_BUTTON_EXP2_RUN.Enabled = True
		COMMAND_BUTTON_EXP3_RUN.Enabled = True
		COMMAND_BUTTON_EXP4_RUN.Enabled = True
		COMMAND_BUTTON_CLEAR.Enabled = True
		COMMAND_BUTTON_STOP.Enabled = False
		
	End Sub
End Class
End Namespace
