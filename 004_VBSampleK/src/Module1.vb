' Opens one motion-control board, matches it against a fixed table of supported boards, and writes
' the same starting values to every IC on it. It also provides helpers that build axis masks and
' that wait on board status. MC_Open runs the sequence in order: it opens the device, reads the
' device ID, and calls MC_SetBoardInfo, which copies the matching table row into the module-level
' g fields. The IC count from that row then sets how many ICs the reset loop covers. The wait
' routines poll in a tight loop and return only once the board reports the awaited condition.
Option Strict Off
Option Explicit On

Module Module1
    '*********************************************************************************************
    'ボード選択定数定義
    '    MC_Open(gBoardNo, ...)で指定するボード選択の定数
    '*********************************************************************************************
    Public Const SUPPORT_BD_CNT As Short = 6 'ライブラリがサポートしているボードの数
    '*********************************************************************************************
    'IC選択定数定義
    '    Nmc_Reset(No, IcNo)等で指定するIC選択の定数
    '*********************************************************************************************
    Public Const IC_A As Short = 0                 'ボードAのIC
    Public Const IC_B As Short = 1                 'ボードBのIC
    ''' <summary>
    ''' IcName in the board table holds these chip-type values. They are a separate numbering from
    ''' IC_A and IC_B, which select an IC position on a board, and both sets start at 0.
    ''' </summary>
    Public Const IC_MCX304 As Short = 0            'MCX304
    Public Const IC_MCX314AS As Short = 1          'MCX314AS
    Public Const IC_MCX514 As Short = 2            'MCX514
    '*********************************************************************************************
    '軸指定定数定義
    '    MC_○○(... , Axis)等で指定する軸の定数。
    '*********************************************************************************************
    Public IP_X As Short = 1                       'X軸
    ''' <summary>
    ''' Each axis is a single bit, so axes combine with Or. All four together give 1+2+4+8 = 15, the
    ''' mask MC_Open passes to every setup call.
    ''' </summary>
    Public IP_Y As Short = 2                       'Y軸
    Public IP_Z As Short = 4                       'Z軸
    Public IP_U As Short = 8                       'U軸

    '*********************************************************************************************
    'ボード情報
    '    GetBoardInfo()関数で取得した値がセットされる
    '*********************************************************************************************
    Structure BD_INFO
        Dim DeviceID As Short     '(取得値)
        Dim BoardName As String  '(表示文字)
        Dim IcName As Short       '使用可能ICタイプ
        Dim IcCnt As Short        '使用可能IC数
        Public Sub New(ByVal tDeviceID As Short, ByVal tBoardName As String, _
                       ByVal tIcName As Short, ByVal tIcCnt As Short)
            DeviceID = tDeviceID
            BoardName = tBoardName
            IcName = tIcName
            IcCnt = tIcCnt
        End Sub
    End Structure
    ''' <summary>
    ''' The table has six rows, indices 0 to 5, and MC_SetBoardInfo scans them up to SUPPORT_BD_CNT
    ''' - 1. The row count and that constant must stay equal when a board is added.
    ''' </summary>
    Public gBdInfo() As BD_INFO = New BD_INFO(5) { _
        New BD_INFO(ID_MC8043P, "MC8043P", IC_MCX314AS, 1), _
        New BD_INFO(ID_MC8080P, "MC8080P", IC_MCX304, 2), _
        New BD_INFO(ID_MC8082P, "MC8082P", IC_MCX304, 2), _
        New BD_INFO(ID_MC8041P, "MC8041P", IC_MCX314AS, 1), _
        New BD_INFO(ID_MC8541P, "MC8541P", IC_MCX514, 1), _
        New BD_INFO(ID_MC8581P, "MC8581P", IC_MCX514, 2)}

    '******** 操作するボード番号をここで設定します（0初期値) ******
    Public Const gBoardNo = 0 'ボード番号
    Public Const gIcNo = 0    'IC番号 

    '*********************************************************************************************
    'サンプル用ボード情報初期設定関数
    '    MC_Open()関数で呼ばれる
    '    サポートボードの情報をBD_INFOオブジェクトに設定する
    '*********************************************************************************************
    Public gDeviceID As Short
    ''' <summary>
    ''' Only a successful MC_SetBoardInfo fills these fields, and a failed lookup leaves them
    ''' untouched.
    ''' </summary>
    Public gBoardName As String
    Public gIcName As Short
    Public gIcCnt As Short

    Function MC_SetBoardInfo(ByVal DeviceID As Short) As Boolean
        For BdIdx As Integer = 0 To SUPPORT_BD_CNT - 1
            ' This is a linear search by device ID. The first matching row wins, so a duplicate ID
            ' later in the table would never be reached.
            If gBdInfo(BdIdx).DeviceID = DeviceID Then
                gDeviceID = gBdInfo(BdIdx).DeviceID
                gBoardName = gBdInfo(BdIdx).BoardName
                gIcName = gBdInfo(BdIdx).IcName
                gIcCnt = gBdInfo(BdIdx).IcCnt
                Return True
            End If
        Next
        ' No row matched, and the g fields still hold whatever an earlier successful call set.
        Return False
    End Function

    '----------------------------------------------------------------------------------------------------------------------
    '   MC_Open
    '       入力(Input)      : [No] =使用するボードNo.   ,IntrptFlg= 割り込み使用否
    '       戻り値(Returns)    : True成功  Falseは失敗
    '----------------------------------------------------------------------------------------------------------------------
    Function MC_Open(ByVal No As Integer, ByVal IntrptFlg As Integer) As Boolean

        '*********************************************************************************************
        'デバイスをオープンする
        '   -インタラプト(割り込み）フラグは(通常使用する)である割り込みを使用します。
        '*********************************************************************************************
        If Nmc_Open(No, IntrptFlg) = 0 Then
            MsgBox("ボードをオープンできません！")
            Return False
        End If

        '*********************************************************************************************
        'ボード情報を取得する
        '*********************************************************************************************
        Dim DeviceIDCheck As Short
        ' This runs only after a successful open, so every failure path from here on closes the
        ' board before returning False.
        If Nmc_GetBoardInfo(No, DeviceIDCheck) = 0 Then
            MsgBox("ボード情報取得失敗！")
            Nmc_Close(No)
            Return False
        End If

        '*********************************************************************************************
        '関連するサンプルで使用している情報をセットする
        '*********************************************************************************************
        If Not MC_SetBoardInfo(DeviceIDCheck) Then
            MsgBox("このデバイスＩＤのボード情報はありません。")
            Nmc_Close(No)
            Return False
        End If

        '*********************************************************************************************
        'ＩＣの設定を初期設定にする
        '    IC回路、指令カウンタ、偏差カウンタを全てクリアする
        '    使用可能な全てのＩＣについて行う。
        '*********************************************************************************************
        Dim IcNo As Integer
        ' gIcCnt comes from the matched row. For example, MC8080P has 2, so IcNo takes 0 and 1,
        ' while single-IC boards run the body once.
        For IcNo = 0 To gIcCnt - 1
            ' Reset comes first so that the register and parameter writes below land on a freshly
            ' cleared IC.
            Nmc_Reset(No, IcNo)
            '----- レジスタの設定  --------------------------------------------------------------------------------------
            Nmc_WriteReg1(No, IcNo, 15, &H0)       'レジスタ1の設定 
            Nmc_WriteReg2(No, IcNo, 15, &H800)      'レジスタ2の設定 
            Nmc_WriteReg3(No, IcNo, 15, &H0)       'レジスタ3の設定
            Nmc_AccOfst(No, IcNo, 15, 0)           'ACCﾃﾞｰﾀｵﾌｾｯﾄ(ACCFｵﾌｾｯﾄ)の設定  
            Nmc_Jerk(No, IcNo, 15, 619000)          'Jerkの設定 
            Nmc_Acc(No, IcNo, 15, 125000)           'Accの設定 
            Nmc_Dec(No, IcNo, 15, 125000)           'Decの設定 
            Nmc_StartSpd(No, IcNo, 15, 1000)       '開始速度の設定 
            Nmc_Speed(No, IcNo, 15, 10000)         '速度の設定 
            Nmc_Pulse_VB(No, IcNo, 15, 10000)      'パルス数を設定 
            Nmc_CompP(No, IcNo, 15, 0)             '＋方向ソフトリミットの設定 
            Nmc_CompM(No, IcNo, 15, 0)             '−方向ソフトリミットの設定
            Nmc_Lp(No, IcNo, 15, 0)                ' LPデータの設定 
            Nmc_Ep(No, IcNo, 15, 0)                ' EPデータの設定 
            '-----  ---------------------------------------------------------------------------------------------------
        Next
        ' The return values of the reset and setup calls are not checked, so True here means only
        ' that the open, the info read and the lookup succeeded.
        Return True
    End Function

    '軸指定関数
    '    Axis1からMax4軸のIP_X,IP_Y,IP_Z,IP_Uの追加されたものでMC_○○関数のAxis値となります。
    Function MakeIp2Axis(ByRef Axis1 As Integer, ByRef Axis2 As Integer) As Integer
        ' This is a bitwise Or of axis bits, e.g. IP_X with IP_Z gives 1 Or 4 = 5. The ByRef
        ' arguments are read but never changed, and repeating an axis has no effect.
        Return Axis1 Or Axis2
    End Function

    Function MakeIp3Axis(ByRef Axis1 As Integer, ByRef Axis2 As Integer, ByRef Axis3 As Integer) As Integer
        Return Axis1 Or Axis2 Or Axis3
    End Function

    Function MakeIp4Axis(ByRef Axis1 As Integer, ByRef Axis2 As Integer, ByRef Axis3 As Integer, ByRef Axis4 As Integer) As Integer
        Return Axis1 Or Axis2 Or Axis3 Or Axis4
    End Function

    '******************************************************************************************
    '   wait関数
    '       この関数は MC8000P_DLL たちのドライバとは全く関係のない関数ですが,
    '       使いやすい様にサンプルではよく使われるので入れてあります。
    '******************************************************************************************
    Sub wait1(ByRef No As Integer, ByRef IcNo As Integer, ByRef Axis As Integer)
        ' Polls REG0 with no delay and no time limit, looping while any bit of the Axis mask is
        ' still set. For example, Axis 3 waits until both the X and Y bits read 0.
        Do
            'REG0データを取得
            'ビジー(BUSY)のチェック
        Loop While (Nmc_ReadReg0(No, IcNo) And Axis) <> 0

    End Sub

    Sub wait2(ByRef No As Integer, ByRef IcNo As Integer, ByRef Axis As Integer)
        ' This is the same kind of wait as wait1, but it goes through the driver's drive-status
        ' call, which must return 0 for the loop to end.
        Do
            'ステータスを取得
            'ビジー(BUSY)のチェック
        Loop While Nmc_GetDriveStatus(No, IcNo, Axis) <> 0
    End Sub

    '******************************************************************************************
    '   next_wait関数
    '       この関数は MC8000P_DLL たちのドライバとは全く関係のない関数ですが,
    '       使い易い様にサンプルではよく使われるので入れてあります。
    '******************************************************************************************
    Sub next_wait1(ByRef No As Integer, ByRef IcNo As Integer)
        ' Loops while bit 11 (value 2048, &H800) of REG0 is clear, and returns as soon as that bit
        ' reads set.
        Do
            'REG0データを取得
            'CNEXTのチェック
        Loop While (Nmc_ReadReg0(No, IcNo) And 2048) = 0

    End Sub

    Sub next_wait2(ByRef No As Integer, ByRef IcNo As Integer)
        Do
            '連続補間ステータスデータを取得
            'CNEXTのチェック
        Loop While Nmc_GetCNextStatus(No, IcNo) = 0

    End Sub

    '******************************************************************************************
    '   bp_wait関数
    '       この関数は MC8000P_DLL たちのドライバとは全く関係のない関数ですが,
    '       使い易い様にサンプルではよく使われるので入れてあります。
    '******************************************************************************************
    Sub bp_wait1(ByRef No As Integer, ByRef IcNo As Integer)
        ' Masks the top four bits of REG0 and keeps looping while they equal exactly &H8000S. Any
        ' other pattern in those bits ends the wait.
        Do
            'REG0データを取得
            'BP(ブレーク)のチェック
        Loop While (Nmc_ReadReg0(No, IcNo) And &HF000S) = &H8000S

    End Sub

    Sub bp_wait2(ByRef No As Integer, ByRef IcNo As Integer)
        ' Loops while the returned value is exactly 8. Any other value, including 0, ends the
        ' wait.
        Do
            '機械信号データを取得
            'BPのチェック
        Loop While Nmc_GetBpSc(No, IcNo) = &H8
    End Sub

End Module
