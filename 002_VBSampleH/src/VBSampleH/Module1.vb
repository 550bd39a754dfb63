' Keeps a table of three supported motion-control boards and opens one through MC8000P_DLL.
' MC_Open reads the board's device ID and passes it to MC_SetBoardInfo, which copies the matching
' table entry into the g-prefixed fields; the reset and register setup then runs once per IC on
' that board. InitBdInfo must run before MC_Open, because the lookup only searches what InitBdInfo
' has stored.
Option Strict Off
Option Explicit On 
Namespace VBSampleH
Module Module1
    '　構造体の定義
    Structure BD_INFO
        Dim DeviceID As Short           'デバイスＩＤ
        Dim BoardName As String         'ボード名称
        Dim IcName As Short             'ＩＣの種類(IC_MCX304, IC_MCX314AS)
        Dim IcCnt As Short              'ＩＣの個数
    End Structure

    '　ＩＣの種類
    Public Const IC_MCX304 As Short = 0     'MCX304
    Public Const IC_MCX314AS As Short = 1   'MCX314AS

    'ボードコードの数
    Public Const SUPPORT_BD_CNT As Short = 3

    'MAXのＩＣの数
    Public Const MAX_IC_CNT As Short = 2

    ''' <summary>
    ''' VB array bounds are inclusive, so this has indices 0 to 3, but only 0 to 2 are filled by
    ''' InitBdInfo and searched by MC_SetBoardInfo.
    ''' </summary>
    Public gBdInfo(SUPPORT_BD_CNT) As BD_INFO

    '　汎用変数
    Public Const gBdNo As Integer = 0
    Public Const gStNo As Integer = 0
    ''' <summary>
    ''' Local names for the AXIS_X to AXIS_U values, so the rest of the program can refer to axes
    ''' through this module.
    ''' </summary>
    Public Const AXS_X As Short = AXIS_X
    Public Const AXS_Y As Short = AXIS_Y
    Public Const AXS_Z As Short = AXIS_Z
    Public Const AXS_U As Short = AXIS_U
    ''' <summary>
    ''' These four fields describe the open board; MC_SetBoardInfo sets them, and MC_Open reads
    ''' gIcCnt and gDeviceID during setup.
    ''' </summary>
    Public gDeviceID As Short               'デバイスＩＤ
    Public gBoardName As String             'ボード名称
    Public gIcName As Short                 'ＩＣの種類(IC_MCX304, IC_MCX314AS)
    Public gIcCnt As Short                  'ＩＣの個数

    ''' <summary>
    ''' Fills table slots 0 to 2; device IDs must be unique, because lookup takes the first match.
    ''' </summary>
    Public Sub InitBdInfo()

        '　ボード情報の設定
        'MC8043P
        gBdInfo(0).DeviceID = MC8000P_DLL.ID_MC8043P
        gBdInfo(0).BoardName = "MC8043P"
        gBdInfo(0).IcName = IC_MCX314AS
        gBdInfo(0).IcCnt = 1
        'MC8080P
        gBdInfo(1).DeviceID = MC8000P_DLL.ID_MC8080P
        gBdInfo(1).BoardName = "MC8080P"
        gBdInfo(1).IcName = IC_MCX304
        gBdInfo(1).IcCnt = 2
        'MC8082P
        gBdInfo(2).DeviceID = MC8000P_DLL.ID_MC8082P
        gBdInfo(2).BoardName = "MC8082P"
        gBdInfo(2).IcName = IC_MCX304
        gBdInfo(2).IcCnt = 2

    End Sub

    ''' <summary>
    ''' Returns True only after open, board lookup and per-IC setup have all run; each failure shows
    ''' a message and returns False.
    ''' </summary>
    Function MC_Open(ByVal No As Integer, ByVal IntrptFlg As Integer) As Boolean
        Dim Ret As Integer
        Dim DeviceID As Short
        Dim IcNo As Integer

        '　ボードのオープン
        Ret = MC8000P_DLL.Nmc_Open(No, IntrptFlg)
        ' Nothing is open yet at this point, so the board is not closed here, unlike the later
        ' failure paths.
        If Ret = 0 Then
            MsgBox("ボードをオープンできません！")
            MC_Open = False
            Exit Function
        End If

        '　ボードのデバイスＩＤの取得と汎用変数への設定
        Ret = MC8000P_DLL.Nmc_GetBoardInfo(No, DeviceID)
        If Ret = 0 Then
            MsgBox("ボード情報取得失敗！")
            MC8000P_DLL.Nmc_Close(No)
            MC_Open = False
            Exit Function
        End If
        ' This call must come before the setup loop, which reads gIcCnt and gDeviceID.
        If MC_SetBoardInfo(DeviceID) = False Then
            MsgBox("このデバイスＩＤのボード情報はありません。")
            MC8000P_DLL.Nmc_Close(No)
            MC_Open = False
            Exit Function
        End If

        '　初期化
        For IcNo = 0 To (gIcCnt - 1)
            ' The loop covers gIcCnt ICs: for MC8080P (IcCnt 2) it sets up IcNo 0 and 1, and for
            ' MC8043P only IcNo 0.
            MC8000P_DLL.Nmc_Reset(No, IcNo)                  '<Nmc_Resetコマンド発行>
            '　パルスモード
            MC8000P_DLL.Nmc_WriteReg1(No, IcNo, 15, 0)       ' 0:1パルスモード(パルス:+,方向:+)
            '　エンコーダモード
            MC8000P_DLL.Nmc_WriteReg2(No, IcNo, 15, 0)       '通常の２倍
            '　ドライバインターフェース
            If gDeviceID = MC8000P_DLL.ID_MC8080P Or gDeviceID = MC8000P_DLL.ID_MC8082P Then
                'サーボON時CWLを有効に
                MC8000P_DLL.Nmc_WriteReg3(No, IcNo, 15, 20224)
            Else
                ' Every board other than MC8080P and MC8082P, which in this table means MC8043P,
                ' gets register 3 set to 0.
                MC8000P_DLL.Nmc_WriteReg3(No, IcNo, 15, 0)
            End If
            '　LSW設定
            MC8000P_DLL.Nmc_WriteReg4(No, IcNo, 0)           ' +LSW:有効:Hレベルで停止, -LSWも同じく
            '　SSW設定
            MC8000P_DLL.Nmc_WriteReg5(No, IcNo, 0)           ' +SSW:有効:Hレベルで停止,-SSWも同じく
            '　オフセット
            MC8000P_DLL.Nmc_AccOfst(No, IcNo, 15, 0)         '０(いまのところ0以外設定不可.MCX304の場合：演算用のオフセットです。)
            '　レンジ
            MC8000P_DLL.Nmc_Range(No, IcNo, 15, 800000)      '800000
            'ジャーク
            MC8000P_DLL.Nmc_Jerk(No, IcNo, 15, 1010)         '1010
            '　加速度
            MC8000P_DLL.Nmc_Acc(No, IcNo, 15, 100)           '100
            '　減速度
            MC8000P_DLL.Nmc_Dec(No, IcNo, 15, 100)           '100
            '　初速度
            MC8000P_DLL.Nmc_StartSpd(No, IcNo, 15, 100)       '100
            '　速度
            MC8000P_DLL.Nmc_Speed(No, IcNo, 15, 1000)        '1000
            '　移動量
            MC8000P_DLL.Nmc_Pulse_VB(No, IcNo, 15, 10000)    '10000
            '　コンパレータの設定
            MC8000P_DLL.Nmc_CompP(No, IcNo, 15, 0)           '０　Pコンパレータ
            MC8000P_DLL.Nmc_CompM(No, IcNo, 15, 0)           '０　Mコンパレータ
            '　カウンタのクリア
            MC8000P_DLL.Nmc_Lp(No, IcNo, 15, 0)              '０クリア　論理位置カウンタ
            MC8000P_DLL.Nmc_Ep(No, IcNo, 15, 0)              '０クリア　実位置カウンタ
        Next IcNo

        ' The board stays open on success, and the g-prefixed fields now describe it.
        MC_Open = True

    End Function
    Function MC_SetBoardInfo(ByVal DeviceID As Short) As Boolean
        Dim i As Integer

        '　ボード情報を汎用変数へコピー
        For i = 0 To SUPPORT_BD_CNT - 1
            ' The first entry whose DeviceID matches is copied, for example ID_MC8082P gives
            ' "MC8082P", IC_MCX304 and two ICs.
            If gBdInfo(i).DeviceID = DeviceID Then
                gDeviceID = gBdInfo(i).DeviceID
                gBoardName = gBdInfo(i).BoardName
                gIcName = gBdInfo(i).IcName
                gIcCnt = gBdInfo(i).IcCnt
                MC_SetBoardInfo = True
                Exit Function
            End If
        Next i
        ' No entry matched, so the g-prefixed fields keep whatever values they held before.
        MC_SetBoardInfo = False
    End Function


End Module
End Namespace
