' A Windows Forms panel drives up to two motion-control channels by a fixed pulse count and polls
' their status. Load opens the board through MC_Open, sets gBdOpenFlg and starts Timer1, and each
' tick then reads the error, limit and Lp registers of each channel below gIcCnt into label
' arrays. The drive, stop and text control arrays share one index, which is passed on as the
' channel number, so button 1 acts on channel 1. Nmc_Close runs only while gBdOpenFlg is set, a
' check made by both the Closed handler and the exit button.
Option Strict Off
Option Explicit On
Namespace VBSampleA
Friend Class Form1
	Inherits System.Windows.Forms.Form
    '------------------------------------------------
    '   MC Board Sample Program A for VB.NET
    '
    '   A-1 Fixed Feed Drive
    '       and M/C Limits Check
    '------------------------------------------------
	
    Private Const gBoardNo As Integer = 0
	
	''' <summary>
	''' Set only after MC_Open succeeds and cleared by whichever close path runs first, so a second
	''' close path finds it False and skips Nmc_Close.
	''' </summary>
	Private gBdOpenFlg As Boolean

#Region "メインルーチン"

    <STAThread()> Public Shared Sub Main()
        Application.Run(New Form1)
    End Sub

#End Region

#Region "既定インスタンス"

    ''' <summary>
    ''' Shared default form; Form1_Load reaches its own title through this instance rather than
    ''' through Me.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As Form1
    Private Shared m_InitializingDefInstance As Boolean

    ''' <summary>
    ''' When Main calls Application.Run(New Form1), Form1 is the entry point's declaring type, so
    ''' that first instance becomes the default one that DefInstance later returns.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' If the entry point cannot be read, the exception is dropped and this instance
                ' simply does not become the default.
                Try
                    'スタートアップ フォームは最初に作成されたインスタンスを既定インスタンスにする
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        InitializeComponent()
    End Sub

    Public Shared Property DefInstance() As Form1
        Get
            ' A disposed or absent default is replaced; the initializing flag makes the new
            ' constructor adopt itself without the entry-point test.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New Form1()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As Form1)
            m_vb6FormDefInstance = Value
        End Set
    End Property

#End Region

#Region "定量駆動と停止処理"

	'――――停止ボタンイベント処理――――
    Private Sub CmdDrvStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdDrvStop.Click
		' The control-array index of the pressed button is the channel that is stopped.
		Dim Index As Short = CmdDrvStop.GetIndex(eventSender)
		
		'駆動の停止
		MC8000P_DLL.Nmc_Command(gBoardNo, Index, 1, MC8000P_DLL.CMD_STOP_SUDDEN) 'DSTP([ch], 1, control)
	End Sub
	
	'――――定量＋駆動開始ボタンイベント処理――――
    Private Sub CmdDrvPls_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdDrvPls.Click
		Dim Index As Short = CmdDrvPls.GetIndex(eventSender)
        Dim lPulse As Double

        '出力パルス数が範囲内にあるか確認
        lPulse = Val(TextPulse(Index).Text) 'out_pulse
        ' The text must fit an unsigned 32-bit count: "-5" and "5000000000" are rejected, while
        ' "abc" yields 0 from Val and passes.
        If lPulse < 0.0# Or lPulse > 4294967295.0# Then
            MsgBox("出力パルス数が範囲外です。")
            Exit Sub
        End If

        '出力パルス数セット
        MC8000P_DLL.Nmc_Pulse_VB(gBoardNo, Index, 1, lPulse) 'DP([ch], 1, out_pulse)
        '+(ｲﾆｼｬﾙ速度0 1ch)定量駆動指令
        MC8000P_DLL.Nmc_Command(gBoardNo, Index, 1, MC8000P_DLL.CMD_F_DRV_P) 'DRP(1, control)
    End Sub
	
	'――――定量－駆動開始ボタンイベント処理――――
    Private Sub CmdDrvMns_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdDrvMns.Click
		' Same flow as the plus handler; only the final command, CMD_F_DRV_M, differs.
		Dim Index As Short = CmdDrvMns.GetIndex(eventSender)
        Dim lPulse As Double

        '出力パルス数が範囲内にあるか確認
        lPulse = Val(TextPulse(Index).Text) 'out_pulse
        If lPulse < 0.0# Or lPulse > 4294967295.0# Then
            MsgBox("出力パルス数が範囲外です。")
            Exit Sub
        End If

        '出力パルス数セット
        MC8000P_DLL.Nmc_Pulse_VB(gBoardNo, Index, 1, lPulse) 'DP([ch], 1, out_pulse)
        '-(ｲﾆｼｬﾙ速度0 1ch)定量駆動指令
        MC8000P_DLL.Nmc_Command(gBoardNo, Index, 1, MC8000P_DLL.CMD_F_DRV_M) 'DRM(1, control)
    End Sub
	
#End Region

#Region "リミット情報の表示"

    '――――フォームを最初に開く時にポートを開く――――
    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Call InitBdInfo() '/* ボード情報初期化 */

        '/* タイトルに ボードの番号を表示 */
        Form1.DefInstance.Text = Form1.DefInstance.Text & "　　[ ボード " & CStr(gBoardNo) & " ]"

        '/* チップ数により使用していないコントロールを無効にする */
        gBdOpenFlg = False
        ' If MC_Open fails, End ends the program before the form is shown.
        If MC_Open(gBoardNo, 0) Then
            gBdOpenFlg = True
            ' With one chip or fewer, the channel 1 controls are greyed out so they cannot send
            ' commands.
            If gIcCnt <= 1 Then
                Call EnableCtrl_B(False)
            End If
            Timer1.Enabled = True
        Else
            End
        End If
    End Sub
	
	Private Sub EnableCtrl_B(ByVal bEnable As Boolean)
		Dim i As Short

		Frame_IC_B.Enabled = bEnable
		' Lbl_IC_B holds five labels, indexes 0 to 4.
		For i = 0 To 4
			Lbl_IC_B(i).Enabled = bEnable
		Next 
		
		lblX_Status(1).Enabled = bEnable
		lblXLMTP(1).Enabled = bEnable
		lblXLMTM(1).Enabled = bEnable
		lblXLp(1).Enabled = bEnable

		TextPulse(1).Enabled = bEnable
		CmdDrvPls(1).Enabled = bEnable
		CmdDrvMns(1).Enabled = bEnable
		CmdDrvStop(1).Enabled = bEnable
	End Sub

    '――――フォームが閉じる時にポートを閉じる――――
    Private Sub Form1_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		'ポートを閉じる
        If gBdOpenFlg Then
            Dim lRet As Integer
            ' The timer is stopped before closing so no tick reads registers from a closed board.
            Timer1.Enabled = False
            lRet = MC8000P_DLL.Nmc_Close(gBoardNo)
            gBdOpenFlg = False
            ' A return of 0 from Nmc_Close is reported as a close error.
            If lRet = 0 Then
                MsgBox("クローズエラー")
            End If
        End If
	End Sub
	
	'――――「終了」ボタンを押して終了――――
    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		'ポートを閉じる
        If gBdOpenFlg Then
            Dim lRet As Integer
            Timer1.Enabled = False
            lRet = MC8000P_DLL.Nmc_Close(gBoardNo)
            ' Clearing the flag keeps the Closed handler from closing the board a second time.
            gBdOpenFlg = False
            If lRet = 0 Then
                MsgBox("クローズエラー")
            End If
        End If
        End
	End Sub
	
	'――――リミット情報等を周期的に表示する――――
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        Dim ch As Integer
        Dim regdata As Integer
        Dim lp As Integer

        ' One pass per chip; with gIcCnt of 1 only channel 0 is read, matching the controls left
        ' enabled.
        For ch = 0 To gIcCnt - 1

            'エラー判定 
            regdata = MC8000P_DLL.Nmc_ReadReg0(gBoardNo, ch) 'D4
            ' Bit &H10 of register 0 is what the panel shows as an error.
            If (regdata And &H10) <> 0 Then
                lblX_Status(ch).Text = "エラー発生！"
            Else
                lblX_Status(ch).Text = "エラー無し"
            End If

            'MTP-, MTM-読取
            regdata = MC8000P_DLL.Nmc_ReadReg2(gBoardNo, ch, 1)
            ' Bit &H4 of register 2 is shown as MTP and bit &H8 as MTM.
            If (regdata And &H4) <> 0 Then
                lblXLMTP(ch).Text = "ON"
            Else
                lblXLMTP(ch).Text = "OFF"
            End If
            If (regdata And &H8) <> 0 Then
                lblXLMTM(ch).Text = "ON"
            Else
                lblXLMTM(ch).Text = "OFF"
            End If

            'Lp読取
            lp = MC8000P_DLL.Nmc_ReadLp(gBoardNo, ch, 1)
            ' The Lp count is shown in decimal.
            lblXLp(ch).Text = CStr(lp)
        Next 
	End Sub
#End Region 
End Class
End Namespace
