' Six routines each build a fixed table of interpolation records and select the axes with
' MakeIp2Axis or MakeIp3Axis. Each writes that axis value to register 5 and sets the start speed
' for all four axes with mask 15; all but CIP2Exec_1 also call Nmc_Speed. Each then starts the run
' and passes its return code to CheckStatus_BP or CheckStatus_CIP. gBG_Flg, set by the calling
' button, chooses between the _BG call, which gets this window's handle, and the direct call. For
' _BG runs, WndProc receives WM_BP_END or WM_CIP_END and checks the status carried in LParam
' through the same checker.
Option Strict Off
Option Explicit On
Partial Friend Class FormF
    Inherits System.Windows.Forms.Form

    Private Sub BP2Exec_1()

        Dim Ret As System.Int32
        Dim Axis As System.Int32

        ' Each of the four DATA_2BP records holds Bp1p, Bp1m, Bp2p and Bp2m. The count 4 passed
        ' below matches the array's elements, indices 0 to 3.
        Dim BpData(3) As DATA_2BP

        BpData(0).Bp1p = 0
        BpData(0).Bp1m = 11263
        BpData(0).Bp2p = -44
        BpData(0).Bp2m = 0

        BpData(1).Bp1p = -2306
        BpData(1).Bp1m = 0
        BpData(1).Bp2p = 15
        BpData(1).Bp2m = 16320

        BpData(2).Bp1p = 8155
        BpData(2).Bp1m = 0
        BpData(2).Bp2p = 255
        BpData(2).Bp2m = -1024

        BpData(3).Bp1p = 16384
        BpData(3).Bp1m = 32757
        BpData(3).Bp2p = 0
        BpData(3).Bp2m = 2815

        ' Axes 0 and 1 are combined into one value, which is both written to register 5 and passed
        ' to the run call.
        Axis = MakeIp2Axis(0, 1)
        Nmc_WriteReg5(0, 0, Axis)

        ' Mask 15 addresses all four axes, not only the two being interpolated.
        Nmc_StartSpd(0, 0, 15, 1)
        Nmc_Speed(0, 0, 15, 1)

        If gBG_Flg Then
            ' Ret here comes from the start call. The status after completion arrives later in the
            ' LParam of the message that WndProc receives.
            Ret = Nmc_2BPExec_BG(Me.Handle.ToInt32, 0, 0, BpData, 4, Axis, 0)
        Else
            Ret = Nmc_2BPExec(0, 0, BpData, 4, Axis, 0)
        End If

        ' Both paths send their code through CheckStatus_BP, so a _BG run is checked here and
        ' again when WM_BP_END arrives.
        CheckStatus_BP(Ret)

    End Sub


    ''' <summary>
    ''' Same sequence as BP2Exec_1, with a different table of four records.
    ''' </summary>
    Private Sub BP2Exec_2()

        Dim Ret As System.Int32
        Dim Axis As System.Int32
        Dim BpData(3) As DATA_2BP


        BpData(0).Bp1p = -208
        BpData(0).Bp1m = 0
        BpData(0).Bp2p = 0
        BpData(0).Bp2m = -31489

        BpData(1).Bp1p = -21451
        BpData(1).Bp1m = 0
        BpData(1).Bp2p = -16384
        BpData(1).Bp2m = 14055

        BpData(2).Bp1p = 16191
        BpData(2).Bp1m = -16384
        BpData(2).Bp2p = -1062
        BpData(2).Bp2m = 0

        BpData(3).Bp1p = 0
        BpData(3).Bp1m = 7410
        BpData(3).Bp2p = -1
        BpData(3).Bp2m = 0

        Axis = MakeIp2Axis(0, 1)
        Nmc_WriteReg5(0, 0, Axis)

        Nmc_StartSpd(0, 0, 15, 1)
        Nmc_Speed(0, 0, 15, 1)

        If gBG_Flg Then
            Ret = Nmc_2BPExec_BG(Me.Handle.ToInt32, 0, 0, BpData, 4, Axis, 0)
        Else
            Ret = Nmc_2BPExec(0, 0, BpData, 4, Axis, 0)
        End If

        CheckStatus_BP(Ret)

    End Sub

    ''' <summary>
    ''' Three-axis version: each DATA_3BP record adds Bp3p and Bp3m, and MakeIp3Axis(0, 1, 2)
    ''' selects three axes.
    ''' </summary>
    Private Sub BP3Exec()

        Dim Ret As System.Int32
        Dim Axis As System.Int32
        Dim BpData(3) As DATA_3BP

        BpData(0).Bp1p = -208
        BpData(0).Bp1m = 0
        BpData(0).Bp2p = 0
        BpData(0).Bp2m = -31489
        BpData(0).Bp3p = 0
        BpData(0).Bp3m = -21451

        BpData(1).Bp1p = -21451
        BpData(1).Bp1m = 0
        BpData(1).Bp2p = -16384
        BpData(1).Bp2m = 14055
        BpData(1).Bp3p = -16384
        BpData(1).Bp3m = 16191

        BpData(2).Bp1p = 16191
        BpData(2).Bp1m = -16384
        BpData(2).Bp2p = -1062
        BpData(2).Bp2m = 0
        BpData(2).Bp3p = 7410
        BpData(2).Bp3m = 0

        BpData(3).Bp1p = 0
        BpData(3).Bp1m = 7410
        BpData(3).Bp2p = -1
        BpData(3).Bp2m = 0
        BpData(3).Bp3p = 0
        BpData(3).Bp3m = -208

        Axis = MakeIp3Axis(0, 1, 2)
        Nmc_WriteReg5(0, 0, Axis)

        Nmc_StartSpd(0, 0, 15, 1)
        Nmc_Speed(0, 0, 15, 1)

        If gBG_Flg Then
            Ret = Nmc_3BPExec_BG(Me.Handle.ToInt32, 0, 0, BpData, 4, Axis, 0)
        Else
            Ret = Nmc_3BPExec(0, 0, BpData, 4, Axis, 0)
        End If

        CheckStatus_BP(Ret)

    End Sub

    Private Sub CIP2Exec_1()

        Dim Ret As System.Int32
        Dim Axis As System.Int32
        Dim CipData(3) As DATA_2CIP

        ' Records with Cmd 50 also fill Center1 and Center2, while records with Cmd 48 leave them
        ' at the structure's default. Each record carries its own Speed: 200, 300, 0 and 150.
        CipData(0).Cmd = 50
        CipData(0).EndP1 = 2000
        CipData(0).EndP2 = 2000
        ' ２重
        CipData(0).Center1 = 2000
        CipData(0).Center2 = 0
        CipData(0).Speed = 200

        CipData(1).Cmd = 48
        CipData(1).EndP1 = 4000
        CipData(1).EndP2 = 2000
        CipData(1).Speed = 300

        CipData(2).Cmd = 48
        CipData(2).EndP1 = 4000
        CipData(2).EndP2 = -2000
        CipData(2).Speed = 0

        CipData(3).Cmd = 50
        CipData(3).EndP1 = 2000
        CipData(3).EndP2 = -2000
        ' ２重
        CipData(3).Center1 = 0
        CipData(3).Center2 = -2000
        CipData(3).Speed = 150

        Axis = MakeIp2Axis(0, 1)
        Nmc_WriteReg5(0, 0, Axis)

        ' Only the start speed, 8000, is set here, with no Nmc_Speed call. The run call also gets
        ' -1 where the other CIP routines pass 0.
        Nmc_StartSpd(0, 0, 15, 8000)

        If gBG_Flg Then
            Ret = Nmc_2CIPExec_BG(Me.Handle.ToInt32, 0, 0, CipData, 4, Axis, -1, 0)
        Else
            Ret = Nmc_2CIPExec(0, 0, CipData, 4, Axis, -1, 0)
        End If

        CheckStatus_CIP(Ret)

    End Sub

    Private Sub CIP2Exec_2()

        Dim Ret As System.Int32
        Dim Axis As System.Int32
        ' Eight records alternate between Cmd 48 and Cmd 51, only the 51 records set a center, and
        ' Speed is left at its default in all of them. The EndP1 values sum to 0 (4500 + 1500 + 0
        ' − 1500 − 4500 − 1500 + 0 + 1500), and so do the EndP2 values.
        Dim CipData(7) As DATA_2CIP

        CipData(0).Cmd = 48
        CipData(0).EndP1 = 4500
        CipData(0).EndP2 = 0

        CipData(1).Cmd = 51
        CipData(1).EndP1 = 1500
        CipData(1).EndP2 = 1500
        ' 中心のみ
        CipData(1).Center1 = 0
        CipData(1).Center2 = 1500

        CipData(2).Cmd = 48
        CipData(2).EndP1 = 0
        CipData(2).EndP2 = 1500

        CipData(3).Cmd = 51
        CipData(3).EndP1 = -1500
        CipData(3).EndP2 = 1500
        CipData(3).Center1 = -1500
        CipData(3).Center2 = 0

        CipData(4).Cmd = 48
        CipData(4).EndP1 = -4500
        CipData(4).EndP2 = 0

        CipData(5).Cmd = 51
        CipData(5).EndP1 = -1500
        CipData(5).EndP2 = -1500
        CipData(5).Center1 = 0
        CipData(5).Center2 = -1500

        CipData(6).Cmd = 48
        CipData(6).EndP1 = 0
        CipData(6).EndP2 = -1500

        CipData(7).Cmd = 51
        CipData(7).EndP1 = 1500
        CipData(7).EndP2 = -1500
        ' 中心のみ
        CipData(7).Center1 = 1500
        CipData(7).Center2 = 0

        Axis = MakeIp2Axis(0, 1)
        Nmc_WriteReg5(0, 0, Axis)

        Nmc_StartSpd(0, 0, 15, 8000)
        Nmc_Speed(0, 0, 15, 100)

        If gBG_Flg Then
            ' The count 8 matches the eight elements of CipData(7).
            Ret = Nmc_2CIPExec_BG(Me.Handle.ToInt32, 0, 0, CipData, 8, Axis, 0, 0)
        Else
            Ret = Nmc_2CIPExec(0, 0, CipData, 8, Axis, 0, 0)
        End If

        CheckStatus_CIP(Ret)

    End Sub

    Private Sub CIP3Exec()

        Dim Ret As System.Int32
        Dim Axis As System.Int32
        Dim CipData(3) As DATA_3CIP

        ' These three-axis records set only end points and a Speed of 0.
        CipData(0).EndP1 = 1000
        CipData(0).EndP2 = 2000
        CipData(0).EndP3 = 3000
        CipData(0).Speed = 0

        CipData(1).EndP1 = 2000
        CipData(1).EndP2 = -1000
        CipData(1).EndP3 = 3000
        CipData(1).Speed = 0

        CipData(2).EndP1 = -1500
        CipData(2).EndP2 = -2500
        CipData(2).EndP3 = -2000
        CipData(2).Speed = 0

        CipData(3).EndP1 = -3000
        CipData(3).EndP2 = 2500
        CipData(3).EndP3 = -1000
        CipData(3).Speed = 0

        Axis = MakeIp3Axis(0, 1, 2)
        Nmc_WriteReg5(0, 0, Axis)

        Nmc_StartSpd(0, 0, 15, 8000)
        Nmc_Speed(0, 0, 15, 100)

        If gBG_Flg Then
            Ret = Nmc_3CIPExec_BG(Me.Handle.ToInt32, 0, 0, CipData, 4, Axis, 0, 0)
        Else
            Ret = Nmc_3CIPExec(0, 0, CipData, 4, Axis, 0, 0)
        End If

        CheckStatus_CIP(Ret)

    End Sub

    ''' <summary>
    ''' Addresses board 0, IC 0, so it reaches a run started by either kind of button.
    ''' </summary>
    Private Sub Cmd_IP_Stop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_IP_Stop.Click

        '補間中断
        Nmc_IPStop(0, 0)

    End Sub

    ''' <summary>
    ''' Writes 0 to the logical position of all four axes (mask 15). The timer shows any changed
    ''' value on its next tick.
    ''' </summary>
    Private Sub Cmd_LpClr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_LpClr.Click

        '位置カウンタクリア
        Nmc_Lp(0, 0, 15, 0)

    End Sub

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

        Dim boardno, icno As System.Int32
        Dim Ret As System.Int32

        ' Only WM_BP_END and WM_CIP_END are handled here. The checkbox only decides whether the
        ' board and IC numbers decoded from WParam are shown, while the status in LParam is
        ' checked every time.
        Select Case m.Msg

            ' WM_BP_END and WM_CIP_END are WM_USER (1024) + 1 and + 2.
            Case WM_BP_END

                If DefInstance.ChkBdDisp.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Nmc_IPGetMsgNo(m.WParam.ToInt32, boardno, icno)
                    MsgBox("WM_BP_ENDメッセージを受信しました。" & vbCr & vbCr & "ボード番号 = " & boardno & vbCr & "IC番号 = " & icno, MsgBoxStyle.Information, "ＢＰ補間")
                End If

                Ret = m.LParam.ToInt32()
                CheckStatus_BP(Ret)

            Case WM_CIP_END

                If DefInstance.ChkBdDisp.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Nmc_IPGetMsgNo(m.WParam.ToInt32, boardno, icno)
                    MsgBox("WM_CIP_ENDメッセージを受信しました。" & vbCr & vbCr & "ボード番号 = " & boardno & vbCr & "IC番号 = " & icno, MsgBoxStyle.Information, "連続補間")
                End If

                Ret = m.LParam.ToInt32()
                CheckStatus_CIP(Ret)

        End Select

        ' Every message, handled or not, still goes to the base form, so normal window processing
        ' continues.
        MyBase.WndProc(m)

    End Sub


End Class
