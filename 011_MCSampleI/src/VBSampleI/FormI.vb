' Drives a two-chip MC8581P board from a Windows form. On load it opens board 0, checks the device
' type and starts a timer that polls each chip's status, position and speed registers into labels.
' The two run buttons put IC 0 into interpolation mode with IP_MAIN and IC 1 with IP_SUB. They
' then write per-axis pulse amounts, checking the other chip's RR0 error bits after every write,
' and send the start command to IC 1 before IC 0. Main_Err and Sub_Err read status bits, show
' messages and issue a stop. gBdOpenFlg, set on load, decides whether the board is closed when the
' form closes.
Namespace VBSampleI
Public Class FormI
    ''' <summary>
    ''' True only from a successful MC_Open in FormI_Load until Nmc_Close runs. FormI_FormClosed
    ''' checks it, so the board is closed only if it was opened, and only once.
    ''' </summary>
    Dim gBdOpenFlg As Boolean
    Dim gBG_Flg As Boolean
    ' Nmc_IPMode: the chip that leads a two-chip interpolation, and the chip that follows it; bits above the axis and mode bits (D0-D8) that FormK's modes use
    Const IP_MAIN As Integer = &H200
    Const IP_SUB As Integer = &H400
    ''' <summary>
    ''' Runs once before the form is shown. Every failure path ends the program with End rather than
    ''' leaving a form that has no usable board.
    ''' </summary>
    Private Sub FormI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim rc As Boolean

        'MCボードの初期化を行います。
        rc = MC_Open(0, 0)

        ' MC_Open returns a Boolean. If it fails, the flag stays False and End terminates the
        ' process at once.
        If (rc = True) Then
            gBdOpenFlg = True

            'MC8581Pであるか確認します。
            If (gDeviceID <> ID_MC8581P) Then
                MsgBox("このボードはMC8581Pではありません。" & _
                       System.Environment.NewLine & _
                       "サンプルプログラムを終了します。", MsgBoxStyle.Information, "注意")
                ' Nmc_Close is called by hand before End because End stops the program without
                ' raising FormClosed, so the close handler would never get the chance to release
                ' the board.
                Nmc_Close(0)
                gBdOpenFlg = False
                End
            End If

            'ボードNoの更新
            Me.Text = Me.Text & "　　[ ボード " & CStr(0) & " ]"

            ' The timer is enabled only after the open and the device check both pass, so
            ' Timer1_Tick never reads registers from an unopened board.
            Timer1.Enabled = True
            ' These text boxes only describe the two demos to the user. They do not configure
            ' anything.
            TextBox_MLT_RUN.Text = "IC_A:X,Y軸" & System.Environment.NewLine & _
                                   "IC_B:X,Y軸" & System.Environment.NewLine & _
                                   "4軸直線補間を行います。"
            TextBox_MLTCON4_RUN.Text = "IC_A:X,Y,Z,U軸" & System.Environment.NewLine & _
                                       "IC_B:X,Y,Z,U軸" & System.Environment.NewLine & _
                                       "8軸連続補間を行います。"
        Else
            gBdOpenFlg = False
            End
        End If

    End Sub

    ''' <summary>
    ''' Static locals keep the last value shown for each register across ticks, so a label is
    ''' rewritten only when its reading changes. They all start at 0, so a reading that is 0 on the
    ''' first tick leaves that label with its design-time text until the value changes. The second
    ''' argument selects IC_A (0) or IC_B (1), and axis codes 1, 2, 4 and 8 are X, Y, Z and U.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Static RR0BACK1_CH1 As Integer
        Static RR2BACK1_CH1 As Integer
        Static RR3BACK1_CH1 As Integer
        Static LogpAxisBACK1_CH1 As Integer
        Static DrvSpeedBACK1_CH1 As Integer
        Static RR2BACK2_CH1 As Integer
        Static RR3BACK2_CH1 As Integer
        Static LogpAxisBACK2_CH1 As Integer
        Static DrvSpeedBACK2_CH1 As Integer
        Static RR2BACK4_CH1 As Integer
        Static RR3BACK4_CH1 As Integer
        Static LogpAxisBACK4_CH1 As Integer
        Static DrvSpeedBACK4_CH1 As Integer
        Static RR2BACK8_CH1 As Integer
        Static RR3BACK8_CH1 As Integer
        Static LogpAxisBACK8_CH1 As Integer
        Static DrvSpeedBACK8_CH1 As Integer

        Static RR0BACK2_CH1 As Integer
        Static RR2Axis1_BACK As Integer
        Static StsAxis1_BACK As Integer
        Static LogpAxis1_BACK As Integer
        Static DrvSpeed1_BACK As Integer
        Static RR2Axis2_BACK As Integer
        Static StsAxis2_BACK As Integer
        Static LogpAxis2_BACK As Integer
        Static DrvSpeed2_BACK As Integer
        Static RR2Axis4_BACK As Integer
        Static StsAxis4_BACK As Integer
        Static LogpAxis4_BACK As Integer
        Static DrvSpeed4_BACK As Integer
        Static RR2Axis8_BACK As Integer
        Static StsAxis8_BACK As Integer
        Static LogpAxis8_BACK As Integer
        Static DrvSpeed8_BACK As Integer

        Dim rc As Integer
        Dim reg2 As Integer
        Dim reg3 As Integer
        Dim result2 As Integer


        'IC_A
        'RR0：ドライバステータス(Channel 1,2,4,8)の更新
        rc = Nmc_ReadReg0(0, 0)
        'Channel 1
        If (rc <> RR0BACK1_CH1) Then
            ' Register words are shown as 16 bit marks through ChgStrFromInt. Logical positions
            ' and speeds are shown as signed decimals with CStr.
            Label_RR0_A.Text = ChgStrFromInt(rc)
            RR0BACK1_CH1 = rc
        End If

        'RR2:InterruptSTS(X軸)の更新
        reg2 = Nmc_ReadReg2(0, 0, 1)
        If (reg2 <> RR2BACK1_CH1) Then
            Label_X_RR2_A.Text = ChgStrFromInt(reg2)
            RR2BACK1_CH1 = reg2
        End If

        'RR3:DriveSTS(X軸)の更新
        reg3 = Nmc_ReadReg3P(0, 0, 1, 1)
        If (reg3 <> RR3BACK1_CH1) Then
            Label_X_RR3_A.Text = ChgStrFromInt(reg3)
            RR3BACK1_CH1 = reg3
        End If

        '論理位置カウンタ(X軸)の更新
        rc = Nmc_ReadLp(0, 0, 1)
        If (rc <> LogpAxisBACK1_CH1) Then
            Label_X_LP_A.Text = CStr(rc)
            LogpAxisBACK1_CH1 = rc
        End If

        'ドライブ速度(X軸)の更新
        rc = Nmc_ReadSpeed(0, 0, 1)
        If (rc <> DrvSpeedBACK1_CH1) Then
            Label_X_CV_A.Text = CStr(rc)
            DrvSpeedBACK1_CH1 = rc
        End If

        'RR2:InterruptSTS(Y軸)の更新
        reg2 = Nmc_ReadReg2(0, 0, 2)
        If (reg2 <> RR2BACK2_CH1) Then
            Label_Y_RR2_A.Text = ChgStrFromInt(reg2)
            RR2BACK2_CH1 = reg2
        End If

        'RR3:DriveSTS(Y軸)の更新
        reg3 = Nmc_ReadReg3P(0, 0, 2, 1)
        If (reg3 <> RR3BACK2_CH1) Then
            Label_Y_RR3_A.Text = ChgStrFromInt(reg3)
            RR3BACK2_CH1 = reg3
        End If

        '論理位置カウンタ(Y軸)の更新
        rc = Nmc_ReadLp(0, 0, 2)
        If (rc <> LogpAxisBACK2_CH1) Then
            Label_Y_LP_A.Text = CStr(rc)
            LogpAxisBACK2_CH1 = rc
        End If

        'ドライブ速度(Y軸)の更新
        rc = Nmc_ReadSpeed(0, 0, 2)
        If (rc <> DrvSpeedBACK2_CH1) Then
            Label_Y_CV_A.Text = CStr(rc)
            DrvSpeedBACK2_CH1 = rc
        End If


        ' From here on, each axis's four registers are read back to back before any label is
        ' touched, instead of reading and updating one register at a time as in the X and Y
        ' blocks.
        reg2 = Nmc_ReadReg2(0, 0, 4)
        reg3 = Nmc_ReadReg3P(0, 0, 4, 1)
        rc = Nmc_ReadLp(0, 0, 4)
        result2 = Nmc_ReadSpeed(0, 0, 4)
        'RR2:InterruptSTS(Ｚ軸)の更新
        If (reg2 <> RR2BACK4_CH1) Then
            Label_Z_RR2_A.Text = ChgStrFromInt(reg2)
            RR2BACK4_CH1 = reg2
        End If
        'RR3:DriveSTS(Ｚ軸)の更新
        If (reg3 <> RR3BACK4_CH1) Then
            Label_Z_RR3_A.Text = ChgStrFromInt(reg3)
            RR3BACK4_CH1 = reg3
        End If
        '論理位置カウンタ(Ｚ軸)の更新
        If (rc <> LogpAxisBACK4_CH1) Then
            Label_Z_LP_A.Text = CStr(rc)
            LogpAxisBACK4_CH1 = rc
        End If
        'ドライブ速度(Ｚ軸)の更新
        If (result2 <> DrvSpeedBACK4_CH1) Then
            Label_Z_CV_A.Text = CStr(result2)
            DrvSpeedBACK4_CH1 = result2
        End If


        reg2 = Nmc_ReadReg2(0, 0, 8)
        reg3 = Nmc_ReadReg3P(0, 0, 8, 1)
        rc = Nmc_ReadLp(0, 0, 8)
        result2 = Nmc_ReadSpeed(0, 0, 8)
        'RR2:InterruptSTS(Ｕ軸)の更新
        If (reg2 <> RR2BACK8_CH1) Then
            Label_U_RR2_A.Text = ChgStrFromInt(reg2)
            RR2BACK8_CH1 = reg2
        End If
        'RR3:DriveSTS(Ｕ軸)の更新
        If (reg3 <> RR3BACK8_CH1) Then
            Label_U_RR3_A.Text = ChgStrFromInt(reg3)
            RR3BACK8_CH1 = reg3
        End If
        '論理位置カウンタ(Ｕ軸)の更新
        If (rc <> LogpAxisBACK8_CH1) Then
            Label_U_LP_A.Text = CStr(rc)
            LogpAxisBACK8_CH1 = rc
        End If
        'ドライブ速度(Ｕ軸)の更新
        If (result2 <> DrvSpeedBACK8_CH1) Then
            Label_U_CV_A.Text = CStr(result2)
            DrvSpeedBACK8_CH1 = result2
        End If

        'IC_B
        'RR0：ドライバステータス(Channel 1,2,4,8)の更新
        rc = Nmc_ReadReg0(0, 1)
        'Channel 1
        If (rc <> RR0BACK2_CH1) Then
            ' IC_B uses its own set of Static copies, so a value seen on IC_A never suppresses the
            ' same value's display for IC_B.
            Label_RR0_B.Text = ChgStrFromInt(rc)
            RR0BACK2_CH1 = rc
        End If


        reg2 = Nmc_ReadReg2(0, 1, 1)
        reg3 = Nmc_ReadReg3P(0, 1, 1, 1)
        rc = Nmc_ReadLp(0, 1, 1)
        result2 = Nmc_ReadSpeed(0, 1, 1)
        'RR2:InterruptSTS(Ｘ軸)の更新
        If (reg2 <> RR2Axis1_BACK) Then
            Label_X_RR2_B.Text = ChgStrFromInt(reg2)
            RR2Axis1_BACK = reg2
        End If
        'RR3:DriveSTS(Ｘ軸)の更新
        If (reg3 <> StsAxis1_BACK) Then
            Label_X_RR3_B.Text = ChgStrFromInt(reg3)
            StsAxis1_BACK = reg3
        End If
        '論理位置カウンタ(Ｘ軸)の更新
        If (rc <> LogpAxis1_BACK) Then
            Label_X_LP_B.Text = CStr(rc)
            LogpAxis1_BACK = rc
        End If
        'ドライブ速度(Ｘ軸)の更新
        If (result2 <> DrvSpeed1_BACK) Then
            Label_X_CV_B.Text = CStr(result2)
            DrvSpeed1_BACK = result2
        End If


        reg2 = Nmc_ReadReg2(0, 1, 2)
        reg3 = Nmc_ReadReg3P(0, 1, 2, 1)
        rc = Nmc_ReadLp(0, 1, 2)
        result2 = Nmc_ReadSpeed(0, 1, 2)
        'RR2:InterruptSTS(Y軸)の更新
        If (reg2 <> RR2Axis2_BACK) Then
            Label_Y_RR2_B.Text = ChgStrFromInt(reg2)
            RR2Axis2_BACK = reg2
        End If
        'RR3:DriveSTS(Y軸)の更新
        If (reg3 <> StsAxis2_BACK) Then
            Label_Y_RR3_B.Text = ChgStrFromInt(reg3)
            StsAxis2_BACK = reg3
        End If
        '論理位置カウンタ(Y軸)の更新
        If (rc <> LogpAxis2_BACK) Then
            Label_Y_LP_B.Text = CStr(rc)
            LogpAxis2_BACK = rc
        End If
        'ドライブ速度(Y軸)の更新
        If (result2 <> DrvSpeed2_BACK) Then
            Label_Y_CV_B.Text = CStr(result2)
            DrvSpeed2_BACK = result2
        End If


        reg2 = Nmc_ReadReg2(0, 1, 4)
        reg3 = Nmc_ReadReg3P(0, 1, 4, 1)
        rc = Nmc_ReadLp(0, 1, 4)
        result2 = Nmc_ReadSpeed(0, 1, 4)
        'RR2:InterruptSTS(Ｚ軸)の更新
        If (reg2 <> RR2Axis4_BACK) Then
            Label_Z_RR2_B.Text = ChgStrFromInt(reg2)
            RR2Axis4_BACK = reg2
        End If
        'RR3:DriveSTS(Ｚ軸)の更新
        If (reg3 <> StsAxis4_BACK) Then
            Label_Z_RR3_B.Text = ChgStrFromInt(reg3)
            StsAxis4_BACK = reg3
        End If
        '論理位置カウンタ(Ｚ軸)の更新
        If (rc <> LogpAxis4_BACK) Then
            Label_Z_LP_B.Text = CStr(rc)
            LogpAxis4_BACK = rc
        End If
        'ドライブ速度(Ｚ軸)の更新
        If (result2 <> DrvSpeed4_BACK) Then
            Label_Z_CV_B.Text = CStr(result2)
            DrvSpeed4_BACK = result2
        End If


        reg2 = Nmc_ReadReg2(0, 1, 8)
        reg3 = Nmc_ReadReg3P(0, 1, 8, 1)
        rc = Nmc_ReadLp(0, 1, 8)
        result2 = Nmc_ReadSpeed(0, 1, 8)
        'RR2:InterruptSTS(Ｕ軸)の更新
        If (reg2 <> RR2Axis8_BACK) Then
            Label_U_RR2_B.Text = ChgStrFromInt(reg2)
            RR2Axis8_BACK = reg2
        End If
        'RR3:DriveSTS(Ｕ軸)の更新
        If (reg3 <> StsAxis8_BACK) Then
            Label_U_RR3_B.Text = ChgStrFromInt(reg3)
            StsAxis8_BACK = reg3
        End If
        '論理位置カウンタ(Ｕ軸)の更新
        If (rc <> LogpAxis8_BACK) Then
            Label_U_LP_B.Text = CStr(rc)
            LogpAxis8_BACK = rc
        End If
        'ドライブ速度(Ｕ軸)の更新
        If (result2 <> DrvSpeed8_BACK) Then
            Label_U_CV_B.Text = CStr(result2)
            DrvSpeed8_BACK = result2
        End If

    End Sub

    ''' <summary>
    ''' The timer is stopped before Nmc_Close so a tick cannot poll a closed board. Clearing the
    ''' flag afterwards stops any repeat close.
    ''' </summary>
    Private Sub FormI_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        'ボードが開かれていたら、閉じます。
        If gBdOpenFlg = True Then
            Timer1.Enabled = False

            'ボードの終了処理をします。
            Nmc_Close(0)
            gBdOpenFlg = False
        End If
    End Sub

    ''' <summary>
    ''' Builds the text from bit 15 down to bit 0, with ● for a set bit and ○ for a clear one, and a
    ''' full-width space after the eighth mark. For example, &amp;H8001 gives ●○○○○○○○ then the
    ''' space, then ○○○○○○○●. Bits above 15 are never shown.
    ''' </summary>
    Function ChgStrFromInt(ByVal IntData As Integer) As String
        Dim i As Short
        Dim MsgStr As String
        Dim checkBit As ULong

        MsgStr = ""

        ' The mask starts at &H8000 (bit 15) and is shifted right once per pass, so pass i tests
        ' bit 15 - i and the 16 passes end at bit 0.
        checkBit = &H8000

        For i = 0 To 15
            If ((IntData And checkBit) <> 0) Then
                MsgStr = MsgStr & "●"
            Else
                MsgStr = MsgStr & "○"
            End If

            ' After pass 7 the high byte is complete, so the space separates the high and low
            ' bytes.
            If (i = 7) Then
                MsgStr = MsgStr & "　"
            End If

            checkBit = checkBit >> 1
        Next

        ChgStrFromInt = MsgStr

    End Function

    '********************************************************************************
    'Function name	:Public Function RR0ErrCheck() As Object
    'arg			:No:ボードNo,IcNo:IC No.,Axis:軸No.
    'return value	:TRUE/FALSE
    'function		:第Ｎo.ボードの第ICNo.のＩC及び軸No.に指定されたRR0(ドライバ
    '				:ステータス)のエラービットのON/OFFを調べます。
    '				:Errが存在すれば TRUE を返します。Errが無ければ FALSE を返し
    '				:ます。
    'data		   	:MCOpen()にてオープンされた正しいボードNo.
    '				:該当ボードの正しいIC番号
    '				:0～1
    '				:該当ICの正しい軸番号を設定してください　0～3
    '               *Axis の設定各軸に対応した値を設定する
    'return value   *Axis   : 0x1:1軸目に該当
    '                       : 0x2:2軸目に該当  
    '                       : 0x4:3軸目に該当
    '                       : 0x8:4軸目に該当
    '********************************************************************************
    Function RR0ErrCheck(ByRef No As Integer, ByRef IcNo As Integer, ByRef Axis As Integer) As Object
        ' Axis is shifted left 4 so that axis codes 1, 2, 4 and 8 test RR0 bits 4 to 7. For
        ' example, Axis = 1 Or 2 = 3 becomes the mask &H30. The result is True if either bit 4 or
        ' bit 5 is set. The result is returned as an Object that holds a Boolean, and callers
        ' compare it with = True or = False.
        If ((Nmc_ReadReg0(No, IcNo) And (Axis << 4)) <> 0) Then
            RR0ErrCheck = True    'エラーがONならTRUE
        Else
            RR0ErrCheck = False   'エラーがOFFならFALSE
        End If
    End Function

    '********************************************************************************
    'Function name	:Public Sub Main_Err()
    'arg			:IpAxis : Insert polate Main 軸ビット
    '                      mat : 0x1 : 1軸目
    '                          : 0x2 : 2軸目
    '                          : 0x4 : 3軸目
    '                          : 0x8 : 4軸目
    'return value	:None
    'function		:Main軸にてErrを検出した場合の処理
    '********************************************************************************
    Private Sub Main_Err(ByRef IpAxis As Integer)
        ' Works only on IC 0 and reports on its X axis. It runs three checks, sends a stop
        ' command, runs the same three checks again, then always shows the sub-chip receive error
        ' message. Every check uses the same generic text, so the number of boxes is the only sign
        ' of how many checks fired.
        Dim msgstr As String
        msgstr = Nothing

        'RR0:ドライバステータス レジスタのエラービットがONの場合

        If (RR0ErrCheck(0, 0, IpAxis) = False) Then
            msgstr = "予期せぬエラーが発生しました。"
            MsgBox(msgstr, MsgBoxStyle.Information, "エラー")
        End If

        'RR2:割込みステータス レジスタ(X軸)8ビット目(FIN)がONにならない（ドライブが完了しない）
        '                                     場合
        If ((Nmc_ReadReg2(0, 0, 1) And 128) = 0) Then

            ' Reached when bit 7 (value 128, &H80) of IC 0's X-axis RR2 is clear.
            msgstr = "予期せぬエラーが発生しました。"
            MsgBox(msgstr, MsgBoxStyle.Information, "エラー")
        End If

        'RR3:ドライブステータス・パラレル出力レジスタ(X軸) 12ビット目(DEN)がONにならない（ドライブが開始されない）
        '                                                場合
        If ((Nmc_ReadReg3P(0, 0, 1, 1) And 4096) = 0) Then

            ' Reached when bit 12 (value 4096, &H1000) of IC 0's X-axis RR3 is clear.
            msgstr = "予期せぬエラーが発生しました。"
            MsgBox(msgstr, MsgBoxStyle.Information, "エラー")
        End If

        ' The value 121 is decimal (&H79) and goes only to IC 0, axis 1. The checks that follow
        ' read the registers again after this command.
        Nmc_Command(0, 0, 1, 121)   '各軸にﾄﾞﾗｲﾌﾞ停止コマンドを発行

        'RR0:ドライバステータス レジスタのエラービットがONの場合
        If (RR0ErrCheck(0, 0, IpAxis) = True) Then
            msgstr = "予期せぬエラーが発生しました。"
            MsgBox(msgstr, MsgBoxStyle.Information, "エラー")
        End If

        'RR2:割込みステータス レジスタ(X軸)8ビット目(FIN)がONにならない（ドライブが完了しない）
        '                                     場合
        If ((Nmc_ReadReg2(0, 0, 1) And 128) = 0) Then

            msgstr = "予期せぬエラーが発生しました。"
            MsgBox(msgstr, MsgBoxStyle.Information, "エラー")
        End If

        'RR3:ドライブステータス・パラレル出力レジスタ(X軸) 12ビット目(DEN)がONにならない（ドライブが開始されない）
        '                                                場合
        If ((Nmc_ReadReg3P(0, 0, 1, 1) And 4096) = 0) Then

            msgstr = "予期せぬエラーが発生しました。"
            MsgBox(msgstr, MsgBoxStyle.Information, "エラー")
        End If

        ' This message appears on every call, whatever the earlier checks found.
        msgstr = "サブチップ受信エラー"
        MsgBox(msgstr, MsgBoxStyle.Information, "エラー")
    End Sub
    '********************************************************************************
    'Function name	:Public Sub Sub_Err()
    'arg			:IpAxis : Insert polate Sub 軸ビット
    '                      mat : 0x1 : 1軸目
    '                          : 0x2 : 2軸目
    '                          : 0x4 : 3軸目
    '                          : 0x8 : 4軸目
    'return value	:None
    'function		:Sub軸にてErrを検出した場合の処理
    '********************************************************************************
    Private Sub Sub_Err(ByRef IpAxis As Integer)
        ' Mirrors Main_Err on IC 1, but adds a check of IC 0's X-axis RR0 error bit (bit 4) before
        ' and after the stop. The final receive error message is shown on every call.
        Dim msgstr As String
        msgstr = Nothing

        'RR0:ドライバステータス レジスタのエラービットがONの場合

        If (RR0ErrCheck(0, 1, IpAxis) = False) Then
            msgstr = "予期せぬエラーが発生しました。"
            MsgBox(msgstr, MsgBoxStyle.Information, "エラー")
        End If

        'RR2:割込みステータス レジスタ(X軸)8ビット目(FIN)がONにならない（ドライブが完了しない）
        '                                     場合
        If ((Nmc_ReadReg2(0, 1, 1) And 128) = 0) Then

            msgstr = "予期せぬエラーが発生しました。"
            MsgBox(msgstr, MsgBoxStyle.Information, "エラー")
        End If

        'RR3:ドライブステータス・パラレル出力レジスタ(X軸) 12ビット目(DEN)がONにならない（ドライブが開始されない）
        '                                                場合
        If ((Nmc_ReadReg3P(0, 1, 1, 1) And 4096) = 0) Then

            msgstr = "予期せぬエラーが発生しました。"
            MsgBox(msgstr, MsgBoxStyle.Information, "エラー")
        End If

        'RR0:Main軸のドライバステータス レジスタのエラービットを確認
        If (RR0ErrCheck(0, 0, 1) = False) Then
            ' Axis code 1 tests bit 4 of IC 0's RR0, which is the lead chip's X-axis error bit.
            msgstr = "予期せぬエラーが発生しました。"
            MsgBox(msgstr, MsgBoxStyle.Information, "エラー")
        End If

        ' The stop is sent to IC 0, axis 1, not to IC 1, even though this handler otherwise
        ' inspects IC 1.
        Nmc_Command(0, 0, 1, 121)   '各軸にﾄﾞﾗｲﾌﾞ停止コマンドを発行

        'RR0:ドライバステータス レジスタのエラービットがONの場合
        If (RR0ErrCheck(0, 1, IpAxis) = True) Then
            msgstr = "予期せぬエラーが発生しました。"
            MsgBox(msgstr, MsgBoxStyle.Information, "エラー")
        End If

        'RR2:割込みステータス レジスタ(X軸)8ビット目(FIN)がONにならない（ドライブが完了しない）
        '                                     場合
        If ((Nmc_ReadReg2(0, 1, 1) And 128) = 0) Then

            msgstr = "予期せぬエラーが発生しました。"
            MsgBox(msgstr, MsgBoxStyle.Information, "エラー")
        End If

        'RR3:ドライブステータス・パラレル出力レジスタ(X軸) 12ビット目(DEN)がONにならない（ドライブが開始されない）
        '                                                場合
        If ((Nmc_ReadReg3P(0, 1, 1, 1) And 4096) = 0) Then

            msgstr = "予期せぬエラーが発生しました。"
            MsgBox(msgstr, MsgBoxStyle.Information, "エラー")
        End If

        'RR0:Main軸のドライバステータス レジスタのエラービットがONの場合
        If (RR0ErrCheck(0, 0, 1) = True) Then
            msgstr = "予期せぬエラーが発生しました。"
            MsgBox(msgstr, MsgBoxStyle.Information, "エラー")
        End If

        msgstr = "サブチップ受信エラー"
        MsgBox(msgstr, MsgBoxStyle.Information, "エラー")
    End Sub


    ''' <summary>
    ''' Two-axis demo. IC 0 and IC 1 each drive their own X and Y axes in one interpolation. The
    ''' pulse amounts are written and checked, and then both chips are started.
    ''' </summary>
    Private Sub Cmd_BUTTON_MLT_RUN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_BUTTON_MLT_RUN.Click

        Dim IpAxis_Main As Integer        '補間軸情報登録変数
        Dim IpAxis_Sub As Integer

        '補間軸の設定
        IpAxis_Main = MakeIp2Axis(IP_X, IP_Y)
        ' The same MakeIp2Axis value is used on both chips. Only the IP_MAIN or IP_SUB bit ORed in
        ' above the axis bits tells the lead chip from the follower.
        Nmc_IPMode(0, 0, IP_MAIN Or IpAxis_Main)      '補間ﾓｰﾄﾞにする（Main軸）
        IpAxis_Sub = MakeIp2Axis(IP_X, IP_Y)
        Nmc_IPMode(0, 1, IP_SUB Or IpAxis_Sub)        '補間ﾓｰﾄﾞにする（Sub軸）

        'ドライブスピード
        Nmc_StartSpd(0, 0, 1, 8000000)                '各軸に初速度(SD)の設定
        ' Start speed and speed are written only to IC 0, axis 1. IC 1 receives no speed setting
        ' in this handler.
        Nmc_Speed(0, 0, 1, 1000)                      '各軸に速度の設定

        'X軸　ドライブ量の設定
        Nmc_Pulse_VB(0, 0, 1, 2000)                   '各軸にドライブ量設定
        ' After each pulse write to IC 0, IC 1's error bits for X and Y (mask &H30) are checked. A
        ' set bit calls Sub_Err, but this handler then carries on with the next write and still
        ' starts the drive.
        If (RR0ErrCheck(0, 1, 1 Or 2) = True) Then    'Sub軸がDR動作中にエラーがON
            Sub_Err(IpAxis_Sub)
        End If
        'Y軸　ドライブ量の設定
        Nmc_Pulse_VB(0, 0, 2, 1000)                   '各軸にドライブ量設定
        If (RR0ErrCheck(0, 1, 1 Or 2) = True) Then    'Sub軸がDR動作中にエラーがON
            Sub_Err(IpAxis_Sub)
        End If

        'X軸　ドライブ量の設定
        Nmc_Pulse_VB(0, 1, 1, -2000)                  '各軸にドライブ量設定
        ' IC 1's X amount is negative (-2000), so its X moves the opposite way from IC 0's. After
        ' each write to IC 1, IC 0's error bits are checked and Main_Err runs if any is set.
        If (RR0ErrCheck(0, 0, 1 Or 2) = True) Then    'Main軸がDR動作中にエラーがON
            Main_Err(IpAxis_Main)
        End If
        'Y軸　ドライブ量の設定
        Nmc_Pulse_VB(0, 1, 2, 5000)                   '各軸にドライブ量設定
        If (RR0ErrCheck(0, 0, 1 Or 2) = True) Then    'Main軸がDR動作中にエラーがON
            Main_Err(IpAxis_Main)
        End If

        '補間スタート
        Nmc_Command_IP(0, 1, &H61)                   'CH1に補間スタートコマンド発行
        ' Command &H61 goes to IC 1, set up with IP_SUB, before IC 0, set up with IP_MAIN. The two
        ' handlers use the same order.
        Nmc_Command_IP(0, 0, &H61)                   'CH0に補間スタートコマンド発行

    End Sub

    ''' <summary>
    ''' Four-axis continuous demo on both chips. It writes one segment's pulse amounts and starts
    ''' with &amp;H63, then writes a second segment's amounts and starts again, then sends &amp;H78
    ''' to IC 0.
    ''' </summary>
    Private Sub Cmd_BUTTON_MLTCON4_RUN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_BUTTON_MLTCON4_RUN.Click
        Dim IpAxis_Main As Integer        '補間軸情報登録変数
        Dim IpAxis_Sub As Integer

        '補間軸の設定
        IpAxis_Main = MakeIp4Axis(IP_X, IP_Y, IP_Z, IP_U)
        ' Both chips get the same four-axis MakeIp4Axis value, and only the IP_MAIN or IP_SUB bit
        ' tells them apart.
        Nmc_IPMode(0, 0, IP_MAIN Or IpAxis_Main)      '補間ﾓｰﾄﾞにする（Main軸）
        IpAxis_Sub = MakeIp4Axis(IP_X, IP_Y, IP_Z, IP_U)
        Nmc_IPMode(0, 1, IP_SUB Or IpAxis_Sub)        '補間ﾓｰﾄﾞにする（Sub軸）

        'ドライブスピード
        Nmc_StartSpd(0, 0, 1, 8000000)                '各軸に初速度(SD)の設定
        Nmc_Speed(0, 0, 1, 1000)                      '各軸に速度の設定
        ' Command &H77 is sent to IC 0, axis 1, after the speeds are set and before any pulse
        ' amounts are written.
        Nmc_Command(0, 0, 1, &H77)                    '各軸にACC/DEC無滑らかスタートダッシュの設定

        'X軸　連続モードのCommand_IP
        Nmc_Pulse_VB(0, 0, 1, 2000)                   '各軸にドライブ量設定
        ' 1 Or 2 Or 4 Or 8 is 15, which RR0ErrCheck turns into the mask &HF0. Any error bit among
        ' IC 1's four axes calls Sub_Err.
        If (RR0ErrCheck(0, 1, 1 Or 2 Or 4 Or 8) = True) Then    'Sub軸がDR動作中にエラーがON
            Sub_Err(IpAxis_Sub)
        End If


        'Y軸　連続モードのCommand_IP
        Nmc_Pulse_VB(0, 0, 2, 1000)                   '各軸にドライブ量設定
        If (RR0ErrCheck(0, 1, 1 Or 2 Or 4 Or 8) = True) Then    'Sub軸がDR動作中にエラーがON
            Sub_Err(IpAxis_Sub)
        End If


        'Z軸　連続モードのCommand_IP
        Nmc_Pulse_VB(0, 0, 4, 500)                   '各軸にドライブ量設定
        If (RR0ErrCheck(0, 1, 1 Or 2 Or 4 Or 8) = True) Then    'Sub軸がDR動作中にエラーがON
            Sub_Err(IpAxis_Sub)
        End If


        'U軸　連続モードのCommand_IP
        Nmc_Pulse_VB(0, 0, 8, -1000)                   '各軸にドライブ量設定
        If (RR0ErrCheck(0, 1, 1 Or 2 Or 4 Or 8) = True) Then    'Sub軸がDR動作中にエラーがON
            Sub_Err(IpAxis_Sub)
        End If


        'Main Chip ドライブ量の設定

        'X軸　連続モードのCommand_IP
        Nmc_Pulse_VB(0, 1, 1, -1000)                   '各軸にドライブ量設定
        ' These four writes form IC 1's first segment. Each one is followed by a check of all four
        ' of IC 0's error bits (mask &HF0).
        If (RR0ErrCheck(0, 0, 1 Or 2 Or 4 Or 8) = True) Then    'Main軸がDR動作中にエラーがON
            Main_Err(IpAxis_Main)
        End If


        'Y軸　連続モードのCommand_IP
        Nmc_Pulse_VB(0, 1, 2, 500)                   '各軸にドライブ量設定
        If (RR0ErrCheck(0, 0, 1 Or 2 Or 4 Or 8) = True) Then    'Main軸がDR動作中にエラーがON
            Main_Err(IpAxis_Main)
        End If


        'Z軸　連続モードのCommand_IP
        Nmc_Pulse_VB(0, 1, 4, 2000)                   '各軸にドライブ量設定
        If (RR0ErrCheck(0, 0, 1 Or 2 Or 4 Or 8) = True) Then    'Main軸がDR動作中にエラーがON
            Main_Err(IpAxis_Main)
        End If


        'U軸　連続モードのCommand_IP
        Nmc_Pulse_VB(0, 1, 8, 1000)                   '各軸にドライブ量設定
        If (RR0ErrCheck(0, 0, 1 Or 2 Or 4 Or 8) = True) Then    'Main軸がDR動作中にエラーがON
            Main_Err(IpAxis_Main)
        End If


        '補間スタート
        Nmc_Command_IP(0, 1, &H63)                   'CH1に補間スタートコマンド発行
        ' &H63 starts the first segment, IC 1 first and then IC 0, in the same order as the
        ' two-axis demo.
        Nmc_Command_IP(0, 0, &H63)                   'CH0に補間スタートコマンド発行

        '連結間移動量
        'X軸　連続モードのCommand_IP
        Nmc_Pulse_VB(0, 0, 1, 1000)                   '各軸にドライブ量設定

        ' The second segment's amounts are written straight after the start with no wait or status
        ' poll, so they go in while the first segment may still be driving.
        If (RR0ErrCheck(0, 1, 1 Or 2 Or 4 Or 8) = True) Then    'Sub軸がDR動作中にエラーがON
            Sub_Err(IpAxis_Sub)
        End If


        'Y軸　連続モードのCommand_IP
        Nmc_Pulse_VB(0, 0, 2, 2000)                   '各軸にドライブ量設定
        If (RR0ErrCheck(0, 1, 1 Or 2 Or 4 Or 8) = True) Then    'Sub軸がDR動作中にエラーがON
            Sub_Err(IpAxis_Sub)
        End If


        'Z軸　連続モードのCommand_IP
        Nmc_Pulse_VB(0, 0, 4, 100)                   '各軸にドライブ量設定
        If (RR0ErrCheck(0, 1, 1 Or 2 Or 4 Or 8) = True) Then    'Sub軸がDR動作中にエラーがON
            Sub_Err(IpAxis_Sub)
        End If


        'U軸　連続モードのCommand_IP
        Nmc_Pulse_VB(0, 0, 8, -1000)                   '各軸にドライブ量設定
        If (RR0ErrCheck(0, 1, 1 Or 2 Or 4 Or 8) = True) Then    'Sub軸がDR動作中にエラーがON
            Sub_Err(IpAxis_Sub)
        End If


        'Main Chip ドライブ量の設定
        'X軸　連続モードのCommand_IP
        Nmc_Pulse_VB(0, 1, 1, 500)                   '各軸にドライブ量設定
        ' IC 1's second segment. Each write is checked against IC 0's error bits, as in the first
        ' segment.
        If (RR0ErrCheck(0, 0, 1 Or 2 Or 4 Or 8) = True) Then    'Main軸がDR動作中にエラーがON
            Main_Err(IpAxis_Main)
        End If


        'Y軸　連続モードのCommand_IP
        Nmc_Pulse_VB(0, 1, 2, 1000)                   '各軸にドライブ量設定
        If (RR0ErrCheck(0, 0, 1 Or 2 Or 4 Or 8) = True) Then    'Main軸がDR動作中にエラーがON
            Main_Err(IpAxis_Main)
        End If


        'Z軸　連続モードのCommand_IP
        Nmc_Pulse_VB(0, 1, 4, 2000)                   '各軸にドライブ量設定
        If (RR0ErrCheck(0, 0, 1 Or 2 Or 4 Or 8) = True) Then    'Main軸がDR動作中にエラーがON
            Main_Err(IpAxis_Main)
        End If


        'U軸　連続モードのCommand_IP
        Nmc_Pulse_VB(0, 1, 8, -500)                   '各軸にドライブ量設定
        If (RR0ErrCheck(0, 0, 1 Or 2 Or 4 Or 8) = True) Then    'Main軸がDR動作中にエラーがON
            Main_Err(IpAxis_Main)
        End If


        '補間スタート
        Nmc_Command_IP(0, 1, &H63)                   'CH1に補間スタートコマンド発行
        ' The second &H63 pair starts the second segment. The &H78 command that follows goes to IC
        ' 0, axis 1, straight away, with no wait for either segment to finish.
        Nmc_Command_IP(0, 0, &H63)                   'CH0に補間スタートコマンド発行

        'ストップ
        Nmc_Command(0, 0, 1, &H78)                          '各軸にDEC＆STOPコマンド発行

    End Sub

    ''' <summary>
    ''' Axis mask 15 (1 Or 2 Or 4 Or 8) covers all four axes, so the logical position of every axis
    ''' on both chips is set to 0. Timer1_Tick then shows 0 in each position label whose value
    ''' changed.
    ''' </summary>
    Private Sub Cmd_LpClr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_LpClr.Click
        '論理位置カウンタを0にクリアします
        Nmc_Lp(0, 0, 15, 0)
        Nmc_Lp(0, 1, 15, 0)
    End Sub

    Private Sub CmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStop.Click
        ' Command &H57 is sent only to IC 0, axis 1. IC 1 receives no command from this button.
        Nmc_Command(0, 0, 1, &H57)
    End Sub
End Class
End Namespace
