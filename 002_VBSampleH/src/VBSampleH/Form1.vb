' Runs a motion control board from one window. On load it exits if another copy of the program is
' already running, opens board 0, shows the board name in the title and starts a timer. Four
' example buttons load speed, pulse and sync-mode settings into chosen axes and start drives. The
' Stop button cancels the sync modes and decelerates all axes. The timer copies each axis's
' logical position counter and sync buffer into labels. The Closed handler stops the timer before
' resetting and closing the board, guarded by gBdOpenFlg.
Option Strict Off
Option Explicit On

Namespace VBSampleH
Partial Friend Class Form1

	'ボードのオープン通知フラグ
	Private gBdOpenFlg As Boolean 'TRUEはボードオープン中

	
    ''' <summary>
    ''' Registers itself as the shared default instance in two cases: when the DefInstance getter is
    ''' constructing it, or when it is the first instance of the startup form.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' Any failure while reading the entry point through reflection is swallowed, so
                ' the form is still built but is not made the default instance.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#Region "Windows Form Designer generated code "
	''' <summary>
	''' Backing store for DefInstance, shared by every Form1; Form1_Load writes the title through
	''' it.
	''' </summary>
	Private Shared m_vb6FormDefInstance As Form1
	''' <summary>
	''' Set only while the DefInstance getter is calling New, so the constructor knows to register
	''' the new form.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean
	''' <summary>
	''' Creates the form lazily, and creates it again after the previous default instance has been
	''' disposed.
	''' </summary>
	Public Shared Property DefInstance() As Form1
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New Form1()
				m_InitializingDefInstance = False
			End If
			' Assigning to the property name is how this getter returns its value.
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			' A replaced default instance stays in use until it is set to Nothing or disposed; the
			' getter then builds a new one.
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	
    ''' <summary>
    ''' Steps run in a fixed order: duplicate check, board info init, board open, title text, idle
    ''' buttons, timer. The timer starts only when MC_Open succeeds; on failure End terminates the
    ''' program before the window is used.
    ''' </summary>
    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim labelNames(2) As String
        Dim pArray() As System.Diagnostics.Process

        '二重起動によるプログラムの強制終了チェック
        pArray = System.Diagnostics.Process.GetProcessesByName(System.Diagnostics.Process.GetCurrentProcess.ProcessName)
        ' The process list includes this process, so an upper bound above 0 means at least two
        ' processes share the name, and this copy ends.
        If UBound(pArray) > 0 Then
            End
        End If


        'ボード情報の初期化
        Call InitBdInfo()

        'ボードのオープン
        If MC_Open(0, 0) = True Then

            'ボードオープン通知フラグON
            gBdOpenFlg = True

            '同期動作機能のサポート状況チェック
            If gIcName <> 1 Then
                ' The warning does not stop loading; the program keeps going and the user is asked
                ' to quit.
                Dim buf As String
                buf = "このボードは " & gBoardName & " です。同期動作機能がありません。" & Chr(13) & "サンプルプログラムを終了して下さい。"
                MsgBox(buf, 0 + 16 + 32, Nothing)
            End If

            ''デフォルトのタイトルバーの文字列の後ろにオープン中の
            ''ボード番号、ボード名、ICの名称を加える
            labelNames(0) = "IC-A"
            labelNames(1) = "IC-B"

            If gIcCnt >= 2 Then
                Form1.DefInstance.Text = Form1.DefInstance.Text & "　　[ ボード " & 0 & " ]  " & _
                                         gBoardName & " ( " & labelNames(0) & " )"
            Else
                Form1.DefInstance.Text = Form1.DefInstance.Text & "　　[ ボード " & 0 & " ]  " & _
                                         gBoardName
            End If

            'キー操作を可能にする
            SetButtonStateForIdle()

            ' Started last, so the first tick reads counters only after the board is open.
            Timer1.Enabled = True
        Else 'ボードがオープンできなかった場合

            'ボードオープン通知フラグOFF
            gBdOpenFlg = False

            '終了処理
            End
        End If


    End Sub

	
	''' <summary>
	''' Cleanup only happens if Load opened the board.
	''' </summary>
	Private Sub Form1_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		
        ' The timer is disabled first, so no Tick reads the counters while the board is being
        ' reset or closed.
        If gBdOpenFlg = True Then

            'タイマー停止
            Timer1.Enabled = False

            'オープン中のボードをリセットする
            Nmc_Reset(0, 0)

            'オープン中のボードをクローズする
            Nmc_Close(0)

            ' Clearing the flag makes any later run of this handler skip the reset and close.
            gBdOpenFlg = False

        End If
	End Sub
	
    '論理位置カウンタクリアボタン　クリック処理
	Private Sub COMMAND_BUTTON_CLEAR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_CLEAR.Click
		'論理位置カウンタをクリアする
        Nmc_Lp(0, 0, 15, 0)
	End Sub
	
    '例１ボタン　クリック処理
	Private Sub COMMAND_BUTTON_EXP1_RUN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_EXP1_RUN.Click
        'パラメータ、駆動設定
        Call SetButtonStateForRun()

        '単位パルス
        Nmc_Range(0, 0, 6, 800000)

        '加速レートを設定する
        Nmc_Acc(0, 0, 6, 400)

        '初速を設定する
        Nmc_StartSpd(0, 0, 6, 50)

        '駆動速度を設定する
        Nmc_Speed(0, 0, 6, 3000)

        '定量パルスを設定する（Y軸）
        Nmc_Pulse_VB(0, 0, 2, 50000)

        '定量パルスを設定する（Z軸）
        Nmc_Pulse_VB(0, 0, 4, 10000)

        '指定位置コンパレータP値を設定する。（Y軸）
        Nmc_CompP(0, 0, 2, 15000)

        'Y,Z軸の論理位置カウンタをクリアする。
        Nmc_Lp(0, 0, 6, 0)

        '入力信号ON
        Nmc_SyncMode(0, 0, 2, 8193, 0)

        'タイマー駆動
        Nmc_SyncMode(0, 0, 4, 0, 1)

        'Y軸　＋方向定量パルスドライブ開始
        Nmc_Command(0, 0, 2, 32)

    End Sub
	

    '例２ボタン　クリック処理
	Private Sub COMMAND_BUTTON_EXP2_RUN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_EXP2_RUN.Click
        'パラメータ、駆動設定
        Call SetButtonStateForRun()

        '単位パルス
        Nmc_Range(0, 0, 7, 800000)

        '加速レートを設定する
        Nmc_Acc(0, 0, 7, 400)

        '初速を設定する
        Nmc_StartSpd(0, 0, 7, 50)

        '駆動速度を設定する
        Nmc_Speed(0, 0, 7, 3000)

        '定量パルスを設定する（X軸）
        Nmc_Pulse_VB(0, 0, 1, 500000)

        '指定位置コンパレータM値を設定する。（Ｘ軸）
        Nmc_CompM(0, 0, 1, -320000)

        '論理位置カウンタをクリアする。（Ｘ軸）
        Nmc_Lp(0, 0, 1, 0)

        '入力信号ON
        Nmc_SyncMode(0, 0, 1, 24580, 0)

        '減速停止(Y,Z軸)
        Nmc_SyncMode(0, 0, 6, 0, 16)

        'Y,Z軸　＋方向ドライブ開始
        Nmc_Command(0, 0, 6, 34)

        'X軸　－方向定量パルスドライブ開始
        Nmc_Command(0, 0, 1, 33)

    End Sub

 
    '例３ボタン　クリック処理
	Private Sub COMMAND_BUTTON_EXP3_RUN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_EXP3_RUN.Click
        'パラメータ、駆動設定
        Call SetButtonStateForRun()

        '単位パルス
        Nmc_Range(0, 0, 7, 800000)

        '加速レートを設定する
        Nmc_Acc(0, 0, 7, 400)

        '初速を設定する
        Nmc_StartSpd(0, 0, 7, 50)

        '駆動速度を設定する
        Nmc_Speed(0, 0, 7, 3000)

        '論理位置カウンタをクリアする。（X,Y,Z軸）
        Nmc_Lp(0, 0, 7, 0)

        '入力信号ON
        Nmc_SyncMode(0, 0, 1, 24704, 64)

        'LOW
        Nmc_SyncMode(0, 0, 6, 0, 64)

        'X,Y,Z軸プラス方向始動
        Nmc_Command(0, 0, 7, 34)

    End Sub


    '例４ボタン　クリック処理
	Private Sub COMMAND_BUTTON_EXP4_RUN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_EXP4_RUN.Click
        'パラメータ、駆動設定
        Call SetButtonStateForRun()

        '単位パルス
        Nmc_Range(0, 0, 1, 800000)

        '加速レートを設定する
        Nmc_Acc(0, 0, 1, 400)

        '初速を設定する
        Nmc_StartSpd(0, 0, 1, 50)

        '駆動速度を設定する
        Nmc_Speed(0, 0, 1, 3000)

        '論理位置カウンタをクリアする。（X軸）
        Nmc_Lp(0, 0, 1, 0)

        '定量パルスを設定する。（X軸）
        Nmc_Pulse_VB(0, 0, 1, 15000)

        '同期動作モードを設定する。（X軸）
        Nmc_SyncMode(0, 0, 1, 32, 1026)

        '指定位置コンパレータレジスタの設定(R6をCOMP+の比較対象としたとき設定)
        Nmc_WriteReg6(0, 0, 5000)

        ' ±緊急停止コンパレータレジスタの設定
        Nmc_WriteReg7(0, 0, 0)

        'X軸が定量駆動開始
        Nmc_Command(0, 0, 1, 32)
    End Sub

    '中断／終了ボタン　クリック処理
	Private Sub COMMAND_BUTTON_STOP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_STOP.Click
        '入力信号OFF
        Nmc_SyncMode(0, 0, 15, 0, 0)

        '減速停止(SDSTOP、U,Z,Y,X軸)
        Nmc_Command(0, 0, 15, 38)

        '全ボタン使用可能
        SetButtonStateForIdle()

    End Sub


    'タイマー　１０ｍｓ毎
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick

        'Last LPデータバッファ用
        Static LastX As Integer  'X軸
        ' Static locals keep their values between ticks and start at 0. A first reading of 0
        ' therefore leaves the label with its designer text.
        Static LastY As Integer  'Y軸
        Static LastZ As Integer  'Z軸
        Static LastU As Integer  'U軸

        '同期バッファレジスタデータバッファ用
        Static LastSbX As Integer  'X軸
        ' The sync-buffer values are cached separately from the position values, so the two sets
        ' of labels change independently.
        Static LastSbY As Integer  'Y軸
        Static LastSbZ As Integer  'Z軸
        Static LastSbU As Integer  'U軸

        ' Scratch values reused for each axis in turn within one tick.
        Dim LpData As Integer
        Dim SyncData As Integer

        'X軸LPの確認
        LpData = Nmc_ReadLp(0, 0, 1)
        ' A label is rewritten only when its value changes. Axis arguments are single bits: 1 X, 2
        ' Y, 4 Z, 8 U. The handlers add them together, for example 6 for Y and Z, 7 for X, Y and
        ' Z, and 15 for all four axes.
        If LpData <> LastX Then
            LABEL_X_LP.Text = CStr(LpData) 'X軸の論理位置カウンタ更新
            LastX = LpData
        End If

        'Y軸LPの確認
        LpData = Nmc_ReadLp(0, 0, 2)
        If LpData <> LastY Then
            LABEL_Y_LP.Text = CStr(LpData) 'Y軸の論理位置カウンタ更新
            LastY = LpData
        End If

        'Z軸LPの確認
        LpData = Nmc_ReadLp(0, 0, 4)
        If LpData <> LastZ Then
            LABEL_Z_LP.Text = CStr(LpData) 'Z軸の論理位置カウンタ更新
            LastZ = LpData
        End If

        'U軸LPの確認
        LpData = Nmc_ReadLp(0, 0, 8)
        If LpData <> LastU Then
            LABEL_U_LP.Text = CStr(LpData) 'U軸の論理位置カウンタ更新
            LastU = LpData
        End If

        'X軸SBの確認
        SyncData = Nmc_ReadSyncBuff(0, 0, 1)
        ' Same change-only update as the position counters, applied to the sync buffer reading of
        ' each axis.
        If SyncData <> LastSbX Then
            LABEL_X_SB.Text = CStr(SyncData) 'X軸の同期バッファ更新
            LastSbX = SyncData
        End If


        'Y軸SBの確認
        SyncData = Nmc_ReadSyncBuff(0, 0, 2)
        If SyncData <> LastSbY Then
            LABEL_Y_SB.Text = CStr(SyncData) 'Y軸の同期バッファ更新
            LastSbY = SyncData
        End If

        'Z軸SBの確認
        SyncData = Nmc_ReadSyncBuff(0, 0, 4)
        If SyncData <> LastSbZ Then
            LABEL_Z_SB.Text = CStr(SyncData) 'Z軸の同期バッファ更新
            LastSbZ = SyncData
        End If

        'U軸SBの確認
        SyncData = Nmc_ReadSyncBuff(0, 0, 8)
        If SyncData <> LastSbU Then
            LABEL_U_SB.Text = CStr(SyncData) 'U軸の同期バッファ更新
            LastSbU = SyncData
        End If

    End Sub

    '全ボタン使用不能
    Private Sub SetButtonStateForRun()
        ' Called first in every example handler, so a second example cannot be started over a
        ' running one.
        COMMAND_BUTTON_EXP1_RUN.Enabled = False
        COMMAND_BUTTON_EXP2_RUN.Enabled = False
        COMMAND_BUTTON_EXP3_RUN.Enabled = False
        COMMAND_BUTTON_EXP4_RUN.Enabled = False
        COMMAND_BUTTON_CLEAR.Enabled = False
        ' While running, Stop is the only enabled button. Apart from Load, it is the only caller
        ' of SetButtonStateForIdle.
        COMMAND_BUTTON_STOP.Enabled = True

    End Sub

    '全ボタン使用可能
    Private Sub SetButtonStateForIdle()

        ' Restores the example and clear buttons; the form uses it after opening the board and
        ' after Stop.
        COMMAND_BUTTON_EXP1_RUN.Enabled = True
        COMMAND_BUTTON_EXP2_RUN.Enabled = True
        COMMAND_BUTTON_EXP3_RUN.Enabled = True
        COMMAND_BUTTON_EXP4_RUN.Enabled = True
        COMMAND_BUTTON_CLEAR.Enabled = True
        ' Stop stays disabled while idle, so it can only be pressed after an example has started.
        COMMAND_BUTTON_STOP.Enabled = False

    End Sub
End Class
End Namespace
