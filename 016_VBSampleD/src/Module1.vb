' Keeps a table of supported boards and global state for the board that is open, and wraps the
' Nmc_ board calls. InitBdInfo fills the table, and MC_Open opens a board and reads its device ID.
' MC_SetBoardInfo then copies the matching table entry into the g globals, after which MC_Open
' writes start values to every IC. The port outputs and the wait routines depend on those globals.
' So InitBdInfo must run first, then a successful MC_Open, before the ports are written. Each wait
' routine spins on a status read until its condition clears.
Option Strict Off
Option Explicit On

Module Module1
    '//アックスNo
    Public Const IC_A As Short = 0
	Public Const IC_B As Short = 1
	'//IC種類
	Public Const IC_MCX304 As Short = 0
	Public Const IC_MCX314AS As Short = 1

    Public Const SUPPORT_BD_CNT As Short = 3    '対応ボード数
    Public gDeviceID As Short           'デバイスＩＤ
    Public gBoardName As String         'ボード名
    Public gIcName As Short             'IC種類
    Public gIcCnt As Short              'IC個数

    '//ポート入出力用
    Public gPortA_Adr As Integer
    Public gPortB_Adr As Integer
    Public gPortC_Adr As Integer

    Public Structure BD_INFO
        Dim DeviceID As Short           'デバイスＩＤ
        Dim BoardName As String         'ボード名
        Dim IcName As Short             'IC種類
        Dim IcCnt As Short              'IC個数
        Dim PortA_Adr As Integer
    End Structure
    ''' <summary>
    ''' A VB bound is the upper index, so the array has SUPPORT_BD_CNT + 1 elements, while
    ''' InitBdInfo fills and MC_SetBoardInfo searches only indices 0 to SUPPORT_BD_CNT - 1.
    ''' </summary>
    Public gBdInfo(SUPPORT_BD_CNT) As BD_INFO
    '------------------------------------------------------------
    '//  初期化
    '------------------------------------------------------------
    Public Sub InitBdInfo()
        ' PortA_Adr is only the base address, and MC_SetBoardInfo puts PortB and PortC at the next
        ' two addresses.
        gBdInfo(0).DeviceID = ID_MC8043P                 'MC8043P
        gBdInfo(0).BoardName = "MC8043P"
        gBdInfo(0).IcName = IC_MCX314AS
        gBdInfo(0).IcCnt = 1

        gBdInfo(0).PortA_Adr = &H0

        gBdInfo(1).DeviceID = ID_MC8080P                 'MC8080P
        gBdInfo(1).BoardName = "MC8080P"
        gBdInfo(1).IcName = IC_MCX304
        gBdInfo(1).IcCnt = 2
        gBdInfo(1).PortA_Adr = &H10

        gBdInfo(2).DeviceID = ID_MC8082P                 'MC8082P
        gBdInfo(2).BoardName = "MC8082P"
        gBdInfo(2).IcName = IC_MCX304
        gBdInfo(2).IcCnt = 2
        gBdInfo(2).PortA_Adr = &H14
    End Sub
    '------------------------------------------------------------
    '//  ボードをオープンする
    '------------------------------------------------------------
    Public Function MC_Open(ByVal No As Integer, ByVal IntrptFlg As Integer) As Boolean

        Dim Ret As Integer
        Dim DeviceID As Short

        '--- オープンする ---
        Ret = Nmc_Open(No, IntrptFlg)
        ' A return of 0 counts as failure, and because nothing was opened, Nmc_Close is not called
        ' on this path.
        If Ret = 0 Then
            MsgBox("ボードをオープンできません！")
            MC_Open = False
            Exit Function
        End If

        '--- デバイスＩＤを取得 ---
        Ret = Nmc_GetBoardInfo(No, DeviceID)
        ' From here on the board is open, so every failure path closes board No before returning
        ' False.
        If Ret = 0 Then
            MsgBox("ボード情報取得失敗！")
            Call Nmc_Close(No)
            MC_Open = False
            Exit Function
        End If
        '--- 各種ボード情報を設定 ---
        If MC_SetBoardInfo(DeviceID) = False Then
            ' When no table entry matches, the g globals keep whatever values they held before
            ' this call.
            MsgBox("このデバイスＩＤのボード情報はありません。")
            Call Nmc_Close(No)
            MC_Open = False
            Exit Function
        End If
        '--- 全てを初期化 ---
        Dim idx As Integer
        ' gIcCnt comes from the MC_SetBoardInfo lookup just above, so this loop runs once for
        ' MC8043P and twice for MC8080P or MC8082P.
        For idx = 0 To gIcCnt - 1
            Call Nmc_Reset(No, idx)
            Call Nmc_WriteReg1(No, idx, 15, 0)
            Call Nmc_WriteReg2(No, idx, 15, 0)
            ' Register 3 gets &H4F00 only on the two boards listed here, and 0 on every other
            ' board.
            If gDeviceID = ID_MC8080P Or gDeviceID = ID_MC8082P Then
                Call Nmc_WriteReg3(No, idx, 15, &H4F00)
            Else
                Call Nmc_WriteReg3(No, idx, 15, 0)
            End If
            Call Nmc_WriteReg4(No, idx, 0)
            Call Nmc_WriteReg5(No, idx, 0)
            Call Nmc_AccOfst(No, idx, 15, 0)
            Call Nmc_Range(No, idx, 15, &HC3500)
            Call Nmc_Jerk(No, idx, 15, &H3F2)
            Call Nmc_Acc(No, idx, 15, 100)
            Call Nmc_Dec(No, idx, 15, 100)
            Call Nmc_StartSpd(No, idx, 15, 100)
            Call Nmc_Speed(No, idx, 15, 1000)
            Call Nmc_Pulse_VB(No, idx, 15, 10000.0#)
            Call Nmc_CompP(No, idx, 15, 0)
            Call Nmc_CompM(No, idx, 15, 0)
            Call Nmc_Lp(No, idx, 15, 0)
            Call Nmc_Ep(No, idx, 15, 0)
        Next idx
        ' The port addresses were set by MC_SetBoardInfo, and writing 0 leaves all three ports
        ' cleared at open.
        If gDeviceID = ID_MC8080P Or gDeviceID = ID_MC8082P Then
            Call MC_Out_PortA(No, 0)
            Call MC_Out_PortB(No, 0)
            Call MC_Out_PortC(No, 0)
        End If

        MC_Open = True
    End Function

    '------------------------------------------------------------
    '//  各種ボード情報の設定
    '------------------------------------------------------------
    Public Function MC_SetBoardInfo(ByVal DeviceID As Short) As Boolean

        Dim cnt As Integer

        ' This is a linear search in which the first matching entry wins, so any later duplicate
        ' device ID is never reached.
        For cnt = 0 To SUPPORT_BD_CNT - 1
            If gBdInfo(cnt).DeviceID = DeviceID Then
                gDeviceID = gBdInfo(cnt).DeviceID
                gBoardName = gBdInfo(cnt).BoardName
                gIcName = gBdInfo(cnt).IcName
                gIcCnt = gBdInfo(cnt).IcCnt
                gPortA_Adr = gBdInfo(cnt).PortA_Adr
                ' Ports B and C follow port A, so for the MC8082P entry a base of &H14 gives &H15
                ' and &H16.
                gPortB_Adr = gPortA_Adr + 1
                gPortC_Adr = gPortA_Adr + 2
                MC_SetBoardInfo = True
                Exit Function
            End If
        Next

        MC_SetBoardInfo = False
    End Function
    '------------------------------------------------------------
    '// ボードのPortAに出力する
    '------------------------------------------------------------
    Public Sub MC_Out_PortA(ByRef No As Integer, ByRef wdata As Integer)   '2002/08/27
        ' Before MC_SetBoardInfo succeeds, gPortA_Adr still holds its default of 0, so the write
        ' goes to that address.
        Call Nmc_OutPort(No, gPortA_Adr, wdata)
    End Sub
    '------------------------------------------------------------
    '// ボードのPortBに出力する
    '------------------------------------------------------------
    Public Sub MC_Out_PortB(ByRef No As Integer, ByRef wdata As Integer)
        '2002/08/27
        Call Nmc_OutPort(No, gPortB_Adr, wdata)
    End Sub
    '------------------------------------------------------------
    '// ボードのPortCに出力する
    '------------------------------------------------------------
    Public Sub MC_Out_PortC(ByRef No As Integer, ByRef wdata As Integer)   '2002/08/27
        Call Nmc_OutPort(No, gPortC_Adr, wdata)
    End Sub

    '------------------------------------------------------------
    '//  分周クロックの立ち上がり待ち(CW/CCW)
    '------------------------------------------------------------
    Public Sub wait1(ByRef No As Integer, ByRef IcNo As Integer, ByRef Axis As Integer)
        ' This busy loop has no timeout and keeps spinning while any bit of the Axis mask is set
        ' in register 0. For example, Axis = 3 waits until both low bits are clear.
        While (Nmc_ReadReg0(No, IcNo) And Axis)
        End While
    End Sub

    '------------------------------------------------------------
    '//  指定軸が駆動中かステータスチェック
    '------------------------------------------------------------
    Public Sub wait2(ByRef No As Integer, ByRef IcNo As Integer, ByRef Axis As Integer)
        ' This loop spins for as long as Nmc_GetDriveStatus returns a nonzero value, with no
        ' timeout.
        While (Nmc_GetDriveStatus(No, IcNo, Axis))
        End While

    End Sub

    '------------------------------------------------------------
    '//  指定軸のNEXT信号のエッジを待つ(LOW->HIGH)
    '------------------------------------------------------------
    Public Sub next_wait1(ByRef No As Integer, ByRef IcNo As Integer)
        ' The loop waits until bit &H200 of register 0 reads set. If the bit is already set, it
        ' returns at once.
        While (Nmc_ReadReg0(No, IcNo) And &H200S) = 0
        End While

    End Sub

    '------------------------------------------------------------
    '//  指定軸のNEXT信号がHIGHかチェック
    '------------------------------------------------------------
    Public Sub next_wait2(ByRef No As Integer, ByRef IcNo As Integer)
        ' The loop spins while Nmc_GetCNextStatus returns 0 and ends on any nonzero value.
        While Nmc_GetCNextStatus(No, IcNo) = 0
        End While

    End Sub

    '------------------------------------------------------------
    '//  BANK01のステータスチェック
    '------------------------------------------------------------
    Public Sub bp_wait1(ByRef No As Integer, ByRef IcNo As Integer)
        ' The loop continues only while both bits of &H6000 are set, and ends as soon as either
        ' bit clears.
        While (Nmc_ReadReg0(No, IcNo) And &H6000S) = &H6000S
        End While

    End Sub

    '------------------------------------------------------------
    '//  BANK01のステータスチェック
    '------------------------------------------------------------
    Public Sub bp_wait2(ByRef No As Integer, ByRef IcNo As Integer)
        ' The loop waits as long as Nmc_GetBpSc returns exactly 3, and any other value ends it.
        While (Nmc_GetBpSc(No, IcNo) = &H3S)
        End While

    End Sub
End Module
