' Opens board 0 through the MC8000P library, lets the user start three helical interpolation
' moves, and shows the board's registers, positions, speed and CHLN. Load opens the board, checks
' the IC type, builds the title and starts Timer1 last. Each tick reads X, Y, Z and U values,
' rewrites a label only when its value changed, and re-enables the buttons once axis 1 reports a
' drive status of 0. Each run button disables the controls, calls Nmc_HLExec and passes the result
' to CheckStatus_HELI. Closing stops the timer and closes the board only if it was opened.
Imports VBSampleJ.MC8000P_DLL


Public Class FormJ

    ''' <summary>
    ''' Set True only after MC_Open succeeds; FormClosed checks it so that Nmc_Close runs only for a
    ''' board that was opened.
    ''' </summary>
    Dim gBdOpenFlg As Boolean                   ''　ボードオープンフラグ
    Dim gBG_Flg As Boolean　　                  ''　バックグランド実行用フラグ

    Private Sub FormJ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' boardIC(ICNO) puts "IC-A" in the title when the board reports two or more ICs.
        Dim boardIC(1), msg As String
        Const ICNO As Integer = 0
        boardIC = {"IC-A", "IC-B"}

        '' 初期化
        gBdOpenFlg = False
        ''カード数確認
        Const Boardno As Integer = 0
        ' If the open fails, the form closes and End ends the program, so Timer1 never starts.
        If MC_Open(Boardno, 0) = False Then     ''ボードのオープン
            ''オープンエラー
            gBdOpenFlg = False
            Me.Close()
            End
        Else                ''ボードのオープン成功時
            gBdOpenFlg = True

            ''使用するモードであるか確認
            If gIcName <> IC_MCX514 Then
                ' A wrong IC type only shows this message; setup goes on and the timer still
                ' starts.
                msg = "このボードは" & gBoardName & "です。" & "このサンプルは使用できません。" & Environment.NewLine & "サンプルプログラムを終了して下さい。"
                MsgBox(msg, MsgBoxStyle.Information, "注意")
            End If

            ''タイトルボード数表示
            Me.Text = Me.Text & "　　[ ボード " & CStr(Boardno) & " ]"
            If gIcCnt >= 2 Then
                Me.Text = Me.Text & "　" & gBoardName & "（" & boardIC(ICNO) & "）"
            Else
                Me.Text = Me.Text & "　" & gBoardName
            End If

            Me.Label_CHLN.Text = "0"

            ' The timer starts only after gBdOpenFlg is True, so the polling always runs against
            ' an open board.
            Me.Timer1.Enabled = True
            End If
    End Sub
    Public Function ChgStrFromInt(IntData As Integer) As String
        Dim tmpData As String, tmpChr As String, wBit As Integer, i As Short

        tmpData = ""
        ' The mask starts at bit 15 and is halved each pass, so the 16 passes test bits 15 down to
        ' 0.
        wBit = &H8000
        For i = 0 To 15 Step 1
            If (IntData And wBit) <> 0 Then
                tmpData = tmpData & "●"
            Else
                tmpData = tmpData & "○"
            End If
            If i = 7 Then
                tmpData = tmpData & "　"
            End If
            wBit = wBit \ 2
        Next
        ChgStrFromInt = tmpData
    End Function
    ''' <summary>
    ''' The Static hold_ values keep the last shown values between ticks and start at 0. A label is
    ''' rewritten only when its reading differs. A reading that stays 0 from the first tick
    ''' therefore leaves the label's design-time text. Axis codes 1, 2, 4 and 8 feed the X, Y, Z and
    ''' U labels.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim Chln As Integer, RegData As Object
        Dim rtnVal, poldata As Integer
        Static hold_REG0, hold_REG2_XA, hold_REG3_XA, hold_LP_XA, hold_SPD_XA As Integer
        Static hold_REG2_YA, hold_REG3_YA, hold_LP_YA As Integer
        Static hold_REG2_ZA, hold_REG3_ZA, hold_LP_ZA As Integer
        Static hold_REG2_UA, hold_REG3_UA, hold_LP_UA As Integer
        Static hold_CHLN As Integer

        '' 各種レジスタの表示
        RegData = Nmc_ReadReg0(0, 0)
        ' RR0 is read once per tick for the whole IC, not once per axis.
        If RegData <> hold_REG0 Then
            Label_RR0.Text = ChgStrFromInt(RegData)
            hold_REG0 = RegData
        End If
        '' 各種レジスタの表示
        RegData = Nmc_ReadReg2(0, 0, 1)
        If RegData <> hold_REG2_XA Then
            Label_X_RR2.Text = ChgStrFromInt(RegData)
            hold_REG2_XA = RegData
        End If
        '' 各種レジスタの表示
        RegData = Nmc_ReadReg3P(0, 0, 1, 1)
        If RegData <> hold_REG3_XA Then
            Label_X_RR3.Text = ChgStrFromInt(RegData)
            hold_REG3_XA = RegData
        End If
        '論理位置の表示
        rtnVal = Nmc_ReadLp(0, 0, 1)
        If rtnVal <> hold_LP_XA Then
            Label_X_LP.Text = CStr(rtnVal)
            hold_LP_XA = rtnVal
        End If

        ''' ドライブ速度の表示
        rtnVal = Nmc_ReadSpeed(0, 0, 1)
        ' Drive speed is read and shown for axis 1 only.
        If rtnVal <> hold_SPD_XA Then
            Label_SPD.Text = rtnVal
            hold_SPD_XA = rtnVal
        End If

        '' 各種レジスタの表示
        RegData = Nmc_ReadReg2(0, 0, 2)
        If RegData <> hold_REG2_YA Then
            Label_Y_RR2.Text = ChgStrFromInt(RegData)
            hold_REG2_YA = RegData
        End If
        '' 各種レジスタの表示
        RegData = Nmc_ReadReg3P(0, 0, 2, 1)
        If RegData <> hold_REG3_YA Then
            Label_Y_RR3.Text = ChgStrFromInt(RegData)
            hold_REG3_YA = RegData
        End If
        '論理位置の表示
        rtnVal = Nmc_ReadLp(0, 0, 2)
        If rtnVal <> hold_LP_YA Then
            Label_Y_LP.Text = CStr(rtnVal)
            hold_LP_YA = rtnVal
        End If

        '' 各種レジスタの表示
        RegData = Nmc_ReadReg2(0, 0, 4)
        If RegData <> hold_REG2_ZA Then
            Label_Z_RR2.Text = ChgStrFromInt(RegData)
            hold_REG2_ZA = RegData
        End If
        '' 各種レジスタの表示
        RegData = Nmc_ReadReg3P(0, 0, 4, 1)
        If RegData <> hold_REG3_ZA Then
            Label_Z_RR3.Text = ChgStrFromInt(RegData)
            hold_REG3_ZA = RegData
        End If
        '論理位置の表示
        rtnVal = Nmc_ReadLp(0, 0, 4)
        If rtnVal <> hold_LP_ZA Then
            Label_Z_LP.Text = CStr(rtnVal)
            hold_LP_ZA = rtnVal
        End If

        '' 各種レジスタの表示
        RegData = Nmc_ReadReg2(0, 0, 8)
        If RegData <> hold_REG2_UA Then
            Label_U_RR2.Text = ChgStrFromInt(RegData)
            hold_REG2_UA = RegData
        End If
        '' 各種レジスタの表示
        RegData = Nmc_ReadReg3P(0, 0, 8, 1)
        If RegData <> hold_REG3_UA Then
            Label_U_RR3.Text = ChgStrFromInt(RegData)
            hold_REG3_UA = RegData
        End If
        '論理位置の表示
        rtnVal = Nmc_ReadLp(0, 0, 8)
        If rtnVal <> hold_LP_UA Then
            Label_U_LP.Text = CStr(rtnVal)
            hold_LP_UA = rtnVal
        End If

        '最小すべての実行中補間のCHLNを表示
        Chln = Nmc_ReadCHLN(0, 0)
        ' The empty Then branch means the label is updated only when CHLN changes.
        If Chln = hold_CHLN Then
        Else
            Label_CHLN.Text = CStr(Chln)
            hold_CHLN = Chln
        End If
        ' Only axis 1's drive status is checked. While it reads 0, the buttons are set to idle on
        ' every tick, so they come back even after a failed start.
        If Nmc_GetDriveStatus(0, 0, 1) = 0 Then
            ''各ボタンの有効・無効設定
            SetButtonStateForIdle()
        End If

    End Sub

    ''' <summary>
    ''' Stopping the timer before Nmc_Close keeps a late tick from reading a closed board.
    ''' </summary>
    Private Sub FormJ_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If gBdOpenFlg = True Then
            Me.Timer1.Enabled = False
            Nmc_Close(0)
            gBdOpenFlg = False
        End If
    End Sub


    ''' <summary>
    ''' All three run handlers share speed 1000, center (0, 10000), MoveZ 3000 and Vcnst 3. This one
    ''' runs counterclockwise to end point (-3490, 19371) with HlNum 0 and MoveU 0.
    ''' </summary>
    Private Sub Cmd_EXP1_RUN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_EXP1_RUN.Click
        Dim rtnVal As Integer
        Dim ExtDataHL As DATA_HL, IpModeData As DATA_IPMODE

        ''各ボタンの有効・無効設定
        SetButtonStateForRun()

        With IpModeData
            .Cxiv = False
            .Lmdf = True
            .Vcnst = 3
        End With

        With ExtDataHL
            .Direction = HL_DIR_CCW
            .Speed = 1000
            .CenterX = 0
            .CenterY = 10000
            .EndPX = -3490
            .EndPY = 19371
            .MoveZ = 3000 / 1
            .MoveU = 0
            .HlNum = 0
            .HlValue = 0

            .IpMode = IpModeData
        End With

        'ヘリカル補間開始
        rtnVal = Nmc_HLExec(0, 0, ExtDataHL)
        ' エラーメッセージ表示
        CheckStatus_HELI(rtnVal)
    End Sub

    ''' <summary>
    ''' Runs clockwise to end point (0, 0) with HlNum 7 and MoveU 0.
    ''' </summary>
    Private Sub Cmd_EXP2_RUN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_EXP2_RUN.Click
        Dim rtnVal As Integer
        Dim ExtDataHL As DATA_HL, IpModeData As DATA_IPMODE

        ''各ボタンの有効・無効設定
        SetButtonStateForRun()

        With IpModeData
            .Cxiv = False
            .Lmdf = True
            .Vcnst = 3
        End With

        With ExtDataHL
            .Direction = HL_DIR_CW
            .Speed = 1000
            .CenterX = 0
            .CenterY = 10000
            .EndPX = 0
            .EndPY = 0
            .MoveZ = 3000 / 1
            .MoveU = 0
            .HlNum = 7
            .HlValue = 0

            .IpMode = IpModeData
        End With

        'ヘリカル補間開始
        rtnVal = Nmc_HLExec(0, 0, ExtDataHL)
        ' エラーメッセージ表示
        CheckStatus_HELI(rtnVal)
    End Sub

    ''' <summary>
    ''' Runs counterclockwise to end point (0, 0) with HlNum 1, MoveU 400 and Lmdf False, the only
    ''' handler that clears Lmdf.
    ''' </summary>
    Private Sub Cmd_EXP3_RUN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_EXP3_RUN.Click
        Dim rtnVal As Integer
        Dim ExtDataHL As DATA_HL, IpModeData As DATA_IPMODE

        ''各ボタンの有効・無効設定
        SetButtonStateForRun()

        With IpModeData
            .Cxiv = False
            .Lmdf = False
            .Vcnst = 3
        End With

        With ExtDataHL
            .Direction = HL_DIR_CCW
            .Speed = 1000
            .CenterX = 0
            .CenterY = 10000
            .EndPX = 0
            .EndPY = 0
            .MoveZ = 3000 / 1
            .MoveU = 400
            .HlNum = 1
            .HlValue = 0

            .IpMode = IpModeData
        End With

        'ヘリカル補間開始
        rtnVal = Nmc_HLExec(0, 0, ExtDataHL)
        ' エラーメッセージ表示
        CheckStatus_HELI(rtnVal)
    End Sub

    ''' <summary>
    ''' Axis mask 15 is 1+2+4+8, so one call sets the logical position of all four displayed axes to
    ''' 0.
    ''' </summary>
    Private Sub Cmd_LpClr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_LpClr.Click
        ''論理位置カウンタクリア
        Nmc_Lp(0, 0, 15, 0)
    End Sub

    Private Sub CmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStop.Click
        ' The command goes to axis 1 only; the timer re-enables the buttons once axis 1 reports
        ' drive status 0.
        Nmc_Command(0, 0, 1, MC8500P_CMD_DRVFBRK)
    End Sub

    ''' <summary>
    ''' Called before Nmc_HLExec so that a second move cannot be started while one runs. Only the
    ''' idle check in Timer1_Tick undoes it.
    ''' </summary>
    Private Sub SetButtonStateForRun()
        ''実行中は以下の指令ボタン無効とする
        Cmd_EXP1_RUN.Enabled = False
        Cmd_EXP2_RUN.Enabled = False
        Cmd_EXP3_RUN.Enabled = False
        Cmd_LpClr.Enabled = False

        CmdStop.Enabled = True

    End Sub
    Private Sub SetButtonStateForIdle()
        '' 非実行中は以下の指令ボタン有効とする
        Cmd_EXP1_RUN.Enabled = True
        Cmd_EXP2_RUN.Enabled = True
        Cmd_EXP3_RUN.Enabled = True
        Cmd_LpClr.Enabled = True

        CmdStop.Enabled = False
    End Sub
    ''' <summary>
    ''' HL_START passes silently and each listed error code shows its own message box. Any other
    ''' value shows nothing. Status is only read, never changed.
    ''' </summary>
    Public Sub CheckStatus_HELI(ByRef Status As Integer)

        Select Case Status
            Case HL_START
            ' 769（正常終了）
            Case HL_CNT_ERR
                '785（指定したデータ数が範囲外です）
                MsgBox("指定したデータ数が範囲外です", MsgBoxStyle.Information, "ヘリカル補間")

            Case HL_PARAM_ERR
                '786（引数の値が正しくありません）
                MsgBox("引数の値が正しくありません", MsgBoxStyle.Information, "ヘリカル補間")

            Case HL_NOT_OPEN_ERR
                '787（指定したボードがオープンされていません）
                MsgBox("指定したボードがオープンされていません", MsgBoxStyle.Information, "ヘリカル補間")

            Case HL_FUNC_ERR
                '788（使用できない関数を使用しました）
                MsgBox("使用できない関数を使用しました", MsgBoxStyle.Information, "ヘリカル補間")

            Case HL_OTHER_ERR
                '789（その他のエラーです）
                MsgBox("その他のエラーです", MsgBoxStyle.Information, "ヘリカル補間")

        End Select

    End Sub

End Class
