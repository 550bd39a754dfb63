' Opens and configures the motion board, builds packed axis codes for multi-axis commands, and
' turns interpolation status codes into message boxes. MC8043P_Open must succeed before the
' register, range and speed settings it writes can take effect, and MC8043P_Close reports a failed
' close. The two status routines share one pattern: a running status stays silent, success gets an
' information box, and each known error gets a critical box titled with the interpolation kind.
Option Strict Off
Option Explicit On 
Module Module1

    '　MC8043Pボードの基本設定値
    Public Const gBoardNo As Integer = 0
    ''' <summary>
    ''' Axis codes 0 to 3 fit in two bits, which MakeIp2Axis and MakeIp3Axis rely on when packing
    ''' several axes into one value.
    ''' </summary>
    Public Const IP_X As Short = 0
    Public Const IP_Y As Short = 1
    Public Const IP_Z As Short = 2
    Public Const IP_U As Short = 3

    Public Function MC8043P_Open() As Integer

        '　MC8043Pのオープン
        MC8043P_Open = MC8043P_DLL.OpenMC8043P(0)
        ' A zero result means the board did not open, so the function returns 0 and skips all
        ' setup below; callers should check for 0 before issuing motion calls.
        If MC8043P_Open = 0 Then
            MsgBox("ボードをオープンできません！")
            Exit Function
        End If

        '　リセット
        Call MC8043P_DLL.Nmc_Reset(0)

        '　レジスタデータを標準設定値に
        Call MC8043P_DLL.Nmc_WriteReg1(0, 15, 0)
        Call MC8043P_DLL.Nmc_WriteReg2(0, 15, &H2000S)                                          '　G/L比可変機能ＯＮ
        Call MC8043P_DLL.Nmc_WriteReg3(0, 15, 0)
        Call MC8043P_DLL.Nmc_WriteReg4(0, 0)
        Call MC8043P_DLL.Nmc_WriteReg5(0, 0)

        '　オフセット，レンジ
        Call MC8043P_DLL.Nmc_AccOfst(0, 15, 0)
        Call MC8043P_DLL.Nmc_Range(0, 15, 800000)

        '　ジャーク，加速，減速，初速，上限速度
        Call MC8043P_DLL.Nmc_Jerk(0, 15, 1010)
        Call MC8043P_DLL.Nmc_Acc(0, 15, 100)
        Call MC8043P_DLL.Nmc_Dec(0, 15, 100)
        Call MC8043P_DLL.Nmc_StartSpd(0, 15, 100)
        Call MC8043P_DLL.Nmc_Speed(0, 15, 1000)
        Call MC8043P_DLL.Nmc_Pulse_VB(0, 15, 1000.0)

        '　比較レジスタ設定
        Call MC8043P_DLL.Nmc_CompP(0, 15, 0)
        Call MC8043P_DLL.Nmc_CompM(0, 15, 0)

        '　Lpレジスタの設定(2004.12.1)
        Call MC8043P_DLL.Nmc_Lp(0, 15, 0)

        '　Epレジスタの設定(2004.12.1)
        Call MC8043P_DLL.Nmc_Ep(0, 15, 0) '　Epレジスタの設定

    End Function

    Public Function MC8043P_Close() As Integer

        ' The close result is returned even when it is 0, after the error box, so the caller can
        ' still act on the failure.
        MC8043P_Close = MC8043P_DLL.CloseMC8043P(0)
        If MC8043P_Close = 0 Then
            MsgBox("クローズエラー")
        End If

    End Function

    '　2軸ＩＰコードを作成する関数
    Public Function MakeIp2Axis(ByVal Axis1 As Integer, ByVal Axis2 As Integer) As Integer

        ' Each axis takes two bits, so the second axis is shifted up by multiplying by 4: for X
        ' and Z, 0 Or (2*4) gives 8.
        MakeIp2Axis = Axis1 Or (Axis2 * 4)

    End Function

    '　3軸ＩＰコードを作成する関数
    Public Function MakeIp3Axis(ByVal Axis1 As Integer, ByVal Axis2 As Integer, ByVal Axis3 As Integer) As Integer

        ' The third axis is shifted four bits by multiplying by 16: for Y, Z and U, 1 Or 8 Or 48
        ' gives 57.
        MakeIp3Axis = Axis1 Or (Axis2 * 4) Or (Axis3 * 16)

    End Function

    '　ＢＰ補間のエラー出力
    Public Sub CheckStatus_BP(ByVal Status As Integer)

        ' Any status not listed below falls through with no message.
        Select Case Status


            ' Interpolation is still running, so nothing is reported yet.
            Case E_MC8043P.BG_ON
                '　何もしない

            Case E_MC8043P.BG_SUCCESS
                MsgBox("正常終了", MsgBoxStyle.Information, "ＢＰ補間")

            Case E_MC8043P.BG_BP_DATACOUNTERROR
                MsgBox("指定した補間データ数が範囲外です", MsgBoxStyle.Critical, "ＢＰ補間")

            Case E_MC8043P.BG_ALREADY_EXECUTING
                MsgBox("既に補間実行中です", MsgBoxStyle.Critical, "ＢＰ補間")

            Case E_MC8043P.BG_THREADERROR
                MsgBox("スレッドを起動できませんでした", MsgBoxStyle.Critical, "ＢＰ補間")

            Case E_MC8043P.BG_MEMALLOCATEERROR
                MsgBox("メモリを確保できませんでした", MsgBoxStyle.Critical, "ＢＰ補間")

            Case E_MC8043P.BG_FORCE
                MsgBox("補間が途中で停止しました", MsgBoxStyle.Critical, "ＢＰ補間")

            Case E_MC8043P.BG_USER_ABORT
                MsgBox("ユーザーが中断しました", MsgBoxStyle.Critical, "ＢＰ補間")

            Case E_MC8043P.BG_MC8043P_ERROR
                MsgBox("MC8043Pでエラー発生", MsgBoxStyle.Critical, "ＢＰ補間")

        End Select

    End Sub

    '　連続補間のエラー出力
    Public Sub CheckStatus_CIP(ByVal Status As Integer)

        Select Case Status

            ' The same silent in-progress case as in the BP routine.
            Case E_MC8043P.CIP_ON
                '　何もしない

            Case E_MC8043P.CIP_SUCCESS
                MsgBox("正常終了", MsgBoxStyle.Information, "連続補間")

            Case E_MC8043P.CIP_BP_DATACOUNTERROR
                MsgBox("指定した補間データ数が範囲外です", MsgBoxStyle.Critical, "連続補間")

            Case E_MC8043P.CIP_ALREADY_EXECUTING
                MsgBox("既に補間実行中です", MsgBoxStyle.Critical, "連続補間")

            Case E_MC8043P.CIP_THREADERROR
                MsgBox("スレッドを起動できませんでした", MsgBoxStyle.Critical, "連続補間")

            Case E_MC8043P.CIP_MEMALLOCATEERROR
                MsgBox("メモリを確保できませんでした", MsgBoxStyle.Critical, "連続補間")

            ' Unlike the BP routine, this one also reports an invalid command code.
            Case E_MC8043P.CIP_CMDERROR
                MsgBox("指定したコマンドが間違っています", MsgBoxStyle.Critical, "連続補間")

            Case E_MC8043P.CIP_FORCE
                MsgBox("補間が途中で停止しました", MsgBoxStyle.Critical, "連続補間")

            Case E_MC8043P.CIP_USER_ABORT
                MsgBox("ユーザーが中断しました", MsgBoxStyle.Critical, "連続補間")

            Case E_MC8043P.CIP_MC8043P_ERROR
                MsgBox("MC8043Pでエラー発生", MsgBoxStyle.Critical, "連続補間")
        End Select

    End Sub


End Module
