''' <summary>
''' Opens motion-control board 0 when the form loads, then polls the board with Timer1 and shows the
''' X, Y, Z and U register bits, logical positions, X speed and the current helical count on labels.
''' Each of the three run buttons sets up a helical move in two phases. The first phase issues a
''' calculation command, waits with wait1, shows a message box and then reads the helical angle
''' back. The second phase sends the interpolation drive command. RunFlg links a button handler to
''' the timer: the handler sets it only after the drive command, and the timer returns the buttons
''' to idle once axis 1 reports no drive. Closing the form stops polling and closes the board only
''' if it was opened.
''' </summary>
Public Class FormK
    ''' <summary>
    ''' True only between a successful MC_Open and the close in FormK_FormClosed, so Nmc_Close runs
    ''' at most once and never after a failed open.
    ''' </summary>
    Private gBdOpenFlg As Boolean

    Private Sub FormK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim IcName() As String = {"IC-A", "IC-B"}

        gBdOpenFlg = False

        ' Everything below, including starting the timer, happens only when board 0 opened.
        ' Otherwise the form closes and End stops the whole application.
        If (MC_Open(0, 0)) Then
            gBdOpenFlg = True

            '//------
            '// このサンプルが対応するボードのチェック
            '//------
            If (gIcName <> IC_MCX514) Then
                ' The board mismatch only produces a warning: execution continues and the timer
                ' still starts, so the user has to quit by hand.
                Dim wMsg As String = "このボードは" + gBoardName + "です。このサンプルは使用できません。" + Environment.NewLine + "サンプルプログラムを終了して下さい。"

                MsgBox(wMsg, MsgBoxStyle.Information, "注意")
            End If

            Text = Text + "　　[ ボード " + CStr(0) + " ]"
            ' With two or more ICs the title also names the first IC, for example the board name
            ' followed by （IC-A）. IcName(1) is not used anywhere in this form.
            If (gIcCnt >= 2) Then
                Text = Text + "　" + gBoardName + "（" + IcName(0) + "）"
            Else
                Text = Text + "　" + gBoardName
            End If
            ' Matches the initial gCHLN of 0, so Timer1_Tick rewrites this label only once the
            ' count read from the board differs.
            Label_CHLN.Text = "0"
            ' Polling starts last, after the open has succeeded, so Timer1_Tick never reads an
            ' unopened board.
            Timer1.Enabled = True
        Else
            gBdOpenFlg = False
            Me.Close()
            End
        End If


    End Sub

    '=================================================================================
    '　機能：数値を２バイトのバイナリ列の文字列に変換する
    '　引数：IntData　：対象データ
    '　戻値：２バイトのバイナリ列を表す文字列
    '=================================================================================
    Function ChgStrFromInt(ByVal IntData As Integer) As String

        Dim WkLng As Integer
        Dim Wkstr As String
        Dim i As Short

        Wkstr = ""

        WkLng = 32768

        For i = 0 To 15
            If (IntData And WkLng) <> 0 Then
                Wkstr = Wkstr + "●"
            Else
                Wkstr = Wkstr + "○"
            End If
            If (i = 7) Then
                Wkstr = Wkstr + "　"
            End If

            WkLng = WkLng >> 1

        Next i

        ChgStrFromInt = Wkstr

    End Function


    ''' <summary>
    ''' These fields hold the values last shown on the labels. Timer1_Tick compares each new read
    ''' against them and updates a label only on a change. They start at 0, so a value that reads 0
    ''' leaves its label unchanged.
    ''' </summary>
    Dim gLp1 As Integer     '論理位置（X軸）
    Dim gLp2 As Integer     '論理位置（Y軸）
    Dim gLp3 As Integer     '論理位置（Z軸）
    Dim gLp4 As Integer     '論理位置（U軸）
    Dim gSpd As Integer     'ドライブ速度（X軸）
    Dim gRegRR0 As Integer  '汎用レジスタ０
    Dim gRegRR2_X As Integer  '汎用レジスタ２（X軸）
    Dim gRegRR2_Y As Integer  '汎用レジスタ２（Y軸）
    Dim gRegRR2_Z As Integer  '汎用レジスタ２（Z軸）
    Dim gRegRR2_U As Integer  '汎用レジスタ２（U軸）
    Dim gRegRR3_X As Integer  '汎用レジスタ3（X軸）
    Dim gRegRR3_Y As Integer  '汎用レジスタ3（Y軸）
    Dim gRegRR3_Z As Integer  '汎用レジスタ3（Z軸）
    Dim gRegRR3_U As Integer  '汎用レジスタ3（U軸）
    Dim gCHLN As Integer    '現在ヘリカル回転数


    ''' <summary>
    ''' Runs on the UI thread at every Timer1 interval, including while a run handler's MsgBox is
    ''' open, because the modal box keeps pumping messages. The axis arguments 1, 2, 4 and 8 are
    ''' used for X, Y, Z and U, as the inline comments show.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim Wt1 As Integer
        Dim Wt2 As Integer

        Wt1 = Nmc_ReadReg0(0, 0)   '汎用レジスタRR0リード
        If (Wt1 <> gRegRR0) Then
            Label_RR0.Text = ChgStrFromInt(Wt1)
            gRegRR0 = Wt1
        End If

        Wt1 = Nmc_ReadReg2(0, 0, 1)   'X軸汎用レジスタRR2リード
        If (Wt1 <> gRegRR2_X) Then
            Label_X_RR2.Text = ChgStrFromInt(Wt1)
            gRegRR2_X = Wt1
        End If

        Wt1 = Nmc_ReadReg3P(0, 0, 1, 1)   'X軸汎用レジスタRR3リード
        If (Wt1 <> gRegRR3_X) Then
            Label_X_RR3.Text = ChgStrFromInt(Wt1)
            gRegRR3_X = Wt1
        End If

        Wt2 = Nmc_ReadLp(0, 0, 1)         'X軸論理位置カウンタリード
        If (Wt2 <> gLp1) Then
            ' The Integer is converted to label text implicitly.
            Label_X_LP.Text = Wt2
            gLp1 = Wt2
        End If

        Wt2 = Nmc_ReadSpeed(0, 0, 1)      'X軸スピードレジスタリード
        If (Wt2 <> gSpd) Then
            Label_SPD.Text = Wt2
            gSpd = Wt2
        End If

        Wt1 = Nmc_ReadReg2(0, 0, 2)  'Y軸汎用レジスタRR2リード
        If (Wt1 <> gRegRR2_Y) Then
            Label_Y_RR2.Text = ChgStrFromInt(Wt1)
            gRegRR2_Y = Wt1
        End If

        Wt1 = Nmc_ReadReg3P(0, 0, 2, 1)   'Y軸汎用レジスタRR3リード
        If (Wt1 <> gRegRR3_Y) Then
            Label_Y_RR3.Text = ChgStrFromInt(Wt1)
            gRegRR3_Y = Wt1
        End If

        Wt2 = Nmc_ReadLp(0, 0, 2)         'Y軸論理位置カウンタリード
        If (Wt2 <> gLp2) Then
            Label_Y_LP.Text = Wt2
            gLp2 = Wt2
        End If

        Wt1 = Nmc_ReadReg2(0, 0, 4)   'Z軸汎用レジスタRR2リード
        If (Wt1 <> gRegRR2_Z) Then
            Label_Z_RR2.Text = ChgStrFromInt(Wt1)
            gRegRR2_Z = Wt1
        End If

        Wt1 = Nmc_ReadReg3P(0, 0, 4, 1)   'Z軸汎用レジスタRR3リード
        If (Wt1 <> gRegRR3_Z) Then
            Label_Z_RR3.Text = ChgStrFromInt(Wt1)
            gRegRR3_Z = Wt1
        End If

        Wt2 = Nmc_ReadLp(0, 0, 4)       'Z軸論理位置カウンタリード
        If (Wt2 <> gLp3) Then
            Label_Z_LP.Text = Wt2
            gLp3 = Wt2
        End If

        Wt1 = Nmc_ReadReg2(0, 0, 8)   'U軸汎用レジスタRR2リード
        If (Wt1 <> gRegRR2_U) Then
            Label_U_RR2.Text = ChgStrFromInt(Wt1)
            gRegRR2_U = Wt1
        End If

        Wt1 = Nmc_ReadReg3P(0, 0, 8, 1)   'U軸汎用レジスタRR3リード
        If (Wt1 <> gRegRR3_U) Then
            Label_U_RR3.Text = ChgStrFromInt(Wt1)
            gRegRR3_U = Wt1
        End If

        Wt2 = Nmc_ReadLp(0, 0, 8)       'U軸論理位置カウンタリード
        If (Wt2 <> gLp4) Then
            Label_U_LP.Text = Wt2
            gLp4 = Wt2
        End If

        Wt1 = Nmc_ReadCHLN(0, 0)        '現在ヘリカル回転数リード
        If (Wt1 <> gCHLN) Then
            Label_CHLN.Text = Wt1
            gCHLN = Wt1
        End If

        ' Only the drive status of axis 1 is checked. Requiring RunFlg keeps an idle status seen
        ' before the drive command, for example while the calculation MsgBox is open, from
        ' re-enabling the buttons too early.
        If (Nmc_GetDriveStatus(0, 0, 1) = 0) AndAlso (RunFlg = True) Then
            Call SetButtonStateForIdle()
            RunFlg = False
        End If
    End Sub


    '*****************************************************************************
    '******* クローズ処理
    '*****************************************************************************
    Private Sub FormK_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The timer stops before Nmc_Close so that no tick reads the board after it is closed.
        ' Clearing the flag makes a second close do nothing.
        If (gBdOpenFlg) Then
            Timer1.Enabled = False
            Nmc_Close(0)
            gBdOpenFlg = False
        End If
    End Sub

    '*****************************************************************************
    '******* ＲＵＮボタン押下処理
    '*****************************************************************************
    Dim RunFlg As Boolean
    Dim gBG_Flg As Boolean


    '***************************************************************************/
    '******* ボタン押下処理
    '***************************************************************************/
    Private Sub Cmd_HELI1_RUN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_HELI1_RUN.Click

        ' Cleared first so that a tick during the setup, wait and message box below cannot mistake
        ' the still-idle axis for a finished run.
        RunFlg = False

        Call SetButtonStateForRun()

        '//----　ヘリカル補間モード３の場合　----

        '// パラメータの設定
        Nmc_IPMode(0, 0, 455)                         '//ヘリカル補間モード３に設定 
        Nmc_StartSpd(0, 0, 1, 1000)                   '// 開始速度 1000pls/sに設定
        Nmc_Speed(0, 0, 1, 1000)                      '// 駆動速度 1000pls/sに設定
        Nmc_HLNumber(0, 0, 0)                         '// ヘリカル回転数 0回に設定(No回転なし)

        '// 中心指定
        Nmc_Center(0, 0, 1, 0)       '// 中心座標X=0µmに設定
        ' Measured from the center (0, 10000), the target set below (-3490, 19371) is offset by
        ' (-3490, 9371). That offset has a length of about 9999.8, close to the 10000 distance
        ' from the center to (0, 0).
        Nmc_Center(0, 0, 2, 10000)   '// 中心座標Y=10000µmに設定

        '// 目標位置指定
        Nmc_Pulse_VB(0, 0, 1, -3490)  '// 目標座標X=-3490µmに設定
        Nmc_Pulse_VB(0, 0, 2, 19371)  '// 目標座標Y=19371µmに設定

        '// ヘリカル演算の実行
        Nmc_Command_IP(0, 0, MC8500P_CMD_HLPCCW)

        Dim lRet As Long

        '//　MsgBoxの表示に1秒のタイマ処理（演算結果格納領域のビットにより終了判断）センスに反映されるまで待ちます
        Call wait1(0, 0, 1)   '//　待ち時間は共通関数wait1で、操作を行っているtimer1のスピードに依存します。

        '終了メッセージ
        Dim wMsg As String

        wMsg = "ヘリカル演算が終了しました。ヘリカル補間を開始します。"


        ' The handler blocks here until the user closes the box, while Timer1 keeps refreshing the
        ' labels.
        MsgBox(wMsg, MsgBoxStyle.Information, "ヘリカル補間")

        '// ヘリカル軸回転角度（HLV）は ReadHLV で読み出せる
        lRet = Nmc_ReadHLV(0, 0)

        ' HLV is shown right after the calculation phase, before the drive starts.
        Label_HLV.Text = lRet

        '// パラメータの設定
        Nmc_Center(0, 0, 1, 0)                   '// 中心座標X=0µmに設定
        ' The drive phase writes the center and X/Y target again with the same values as the
        ' calculation phase, then adds the Z target, so the drive command gets the full parameter
        ' set.
        Nmc_Center(0, 0, 2, 10000)               '// 中心座標Y=10000µmに設定

        Nmc_Pulse_VB(0, 0, 1, -3490)             '// 目標座標X=-3490µmに設定
        Nmc_Pulse_VB(0, 0, 2, 19371)             '// 目標座標Y=19371µmに設定
        Nmc_Pulse_VB(0, 0, 4, 3000)              '// 目標座標Z=3000pls に設定

        '// ヘリカル補間の実行
        Nmc_Command_IP(0, 0, MC8500P_CMD_HLCCW)

        ' Set only after the drive command, so the next tick that finds axis 1 stopped restores
        ' the idle buttons.
        RunFlg = True

    End Sub

    Private Sub Cmd_HELI2_RUN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_HELI2_RUN.Click

        RunFlg = False

        Call SetButtonStateForRun()

        '//----　複数回転のヘリカル補間モード３の場合　----

        '// パラメータ設定
        Nmc_IPMode(0, 0, 455)                                 '// 複数回転のヘリカル補間モード３に設定
        Nmc_StartSpd(0, 0, 1, 1000)                           '// 開始速度 1000pls/sに設定
        Nmc_Speed(0, 0, 1, 1000)                              '// 駆動速度 1000pls/sに設定
        ' Unlike the first button, this one requests seven turns and uses clockwise commands. The
        ' X/Y target (0, 0) is 10000 from the center (0, 10000).
        Nmc_HLNumber(0, 0, 7)                                 '// ヘリカル回転数 7回に設定

        '// 中心指定
        Nmc_Center(0, 0, 1, 0)        '// 中心座標X=0µmに設定
        Nmc_Center(0, 0, 2, 10000)    '// 中心座標Y=10000µmに設定

        '// 目標位置指定
        Nmc_Pulse_VB(0, 0, 1, 0)      '// 目標座標X=0µmに設定
        Nmc_Pulse_VB(0, 0, 2, 0)      '// 目標座標Y=0µmに設定

        '// ヘリカル演算の実行
        Nmc_Command_IP(0, 0, MC8500P_CMD_HLPCW)

        Dim lRet As Long

        '//　MsgBoxの表示に1秒のタイマ処理（演算結果格納領域のビットにより終了判断）センスに反映されるまで待ちます
        Call wait1(0, 0, 1)   '//　待ち時間は共通関数wait1で、操作を行っているtimer1のスピードに依存します。

        '終了メッセージ
        Dim wMsg As String

        wMsg = "ヘリカル演算が終了しました。ヘリカル補間を開始します。"


        MsgBox(wMsg, MsgBoxStyle.Information, "ヘリカル補間")

        '// ヘリカル軸回転角度（HLV）は ReadHLV で読み出せる
        lRet = Nmc_ReadHLV(0, 0)

        Label_HLV.Text = lRet

        '// 中心指定
        Nmc_Center(0, 0, 1, 0)        '// 中心座標X=0µmに設定
        Nmc_Center(0, 0, 2, 10000)    '// 中心座標Y=10000µmに設定

        '// 目標位置指定
        Nmc_Pulse_VB(0, 0, 1, 0)      '// 目標座標X=0µmに設定
        Nmc_Pulse_VB(0, 0, 2, 0)      '// 目標座標Y=0µmに設定
        Nmc_Pulse_VB(0, 0, 4, 3000)   '// 目標座標Z=3000plsに設定 

        '// ヘリカル補間の実行
        Nmc_Command_IP(0, 0, MC8500P_CMD_HLCW)


        RunFlg = True
    End Sub

    Private Sub Cmd_HELI3_RUN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_HELI3_RUN.Click

        RunFlg = False

        Call SetButtonStateForRun()

        '//@----　ヘリカル補間モード7の場合　----

        '// パラメータ設定
        Nmc_IPMode(0, 0, 463)                                     '// ヘリカル補間モード7に設定 
        Nmc_StartSpd(0, 0, 1, 1000)                               '// 開始速度 1000pls/sに設定
        Nmc_Speed(0, 0, 1, 1000)                                  '// 駆動速度 1000pls/sに設定
        ' Uses mode 463 with a single turn. Among the three buttons, only this one's drive phase
        ' also writes a U target (400) besides Z.
        Nmc_HLNumber(0, 0, 1)                                     '// ヘリカル回転数 1回に設定

        '// 中心指定
        Nmc_Center(0, 0, 1, 0)               '// 中心座標X=0µmに設定
        Nmc_Center(0, 0, 2, 10000)           '// 中心座標Y=10000µmに設定

        '// 目標位置指定
        Nmc_Pulse_VB(0, 0, 1, 0)             '// 目標座標X=0µmに設定
        Nmc_Pulse_VB(0, 0, 2, 0)             '// 目標座標Y=0µmに設定

        '// ヘリカル演算の実行
        Nmc_Command_IP(0, 0, MC8500P_CMD_HLPCCW)

        Dim lRet As Long

        '//　MsgBoxの表示に1秒のタイマ処理（演算結果格納領域のビットにより終了判断）センスに反映されるまで待ちます
        Call wait1(0, 0, 1)   '//　待ち時間は共通関数wait1で、操作を行っているtimer1のスピードに依存します。

        '終了メッセージ
        Dim wMsg As String

        wMsg = "ヘリカル演算が終了しました。ヘリカル補間を開始します。"


        MsgBox(wMsg, MsgBoxStyle.Information, "ヘリカル補間")

        '// ヘリカル軸回転角度（HLV）は ReadHLV で読み出せる
        lRet = Nmc_ReadHLV(0, 0)

        Label_HLV.Text = lRet

        '// 中心指定
        Nmc_Center(0, 0, 1, 0)                   '// 中心座標X=0µmに設定
        Nmc_Center(0, 0, 2, 10000)               '// 中心座標Y=10000µmに設定

        '// 目標位置指定
        Nmc_Pulse_VB(0, 0, 1, 0)                 '// 目標座標X=0µmに設定
        Nmc_Pulse_VB(0, 0, 2, 0)                 '// 目標座標Y=0µmに設定
        Nmc_Pulse_VB(0, 0, 4, 3000)              '// 目標座標Z=3000pls 設定
        Nmc_Pulse_VB(0, 0, 8, 400)               '// 目標座標U=400plsに設定 

        '// ヘリカル補間の実行
        Nmc_Command_IP(0, 0, MC8500P_CMD_HLCCW)


        RunFlg = True
    End Sub

    '***************************************************************************/
    '******* 論理位置カウンタクリア
    '***************************************************************************/
    Private Sub Cmd_LpClr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_LpClr.Click
        ' 15 is the sum of the axis values 1, 2, 4 and 8 that the timer reads for X, Y, Z and U,
        ' and it is passed with the value 0.
        Nmc_Lp(0, 0, 15, 0)
    End Sub

    '***************************************************************************/
    '******* 停止処理
    '***************************************************************************/
    Private Sub CmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStop.Click
        ' Only axis 1 receives the stop. Once it reports idle, Timer1_Tick restores the buttons if
        ' RunFlg is set.
        Nmc_Command(0, 0, 1, MC8500P_CMD_DRVFBRK)    '// 停止
    End Sub

    ''' <summary>
    ''' While a move is pending, disables every run button and the clear button and leaves only Stop
    ''' active. SetButtonStateForIdle sets the exact opposite states.
    ''' </summary>
    Private Sub SetButtonStateForRun()
        Cmd_HELI1_RUN.Enabled = False
        Cmd_HELI2_RUN.Enabled = False
        Cmd_HELI3_RUN.Enabled = False
        Cmd_LpClr.Enabled = False
        CmdStop.Enabled = True
    End Sub

    Private Sub SetButtonStateForIdle()
        Cmd_HELI1_RUN.Enabled = True
        Cmd_HELI2_RUN.Enabled = True
        Cmd_HELI3_RUN.Enabled = True
        Cmd_LpClr.Enabled = True
        CmdStop.Enabled = False
    End Sub

End Class
