' Holds the board table and global board state for motion-control boards driven through
' MC8000P_DLL. It also provides helpers that open a board, pack axis selections and report
' interpolation status. InitBdInfo fills gBdInfo first. MC_Open then opens the board, reads its
' device ID and calls MC_SetBoardInfo, which copies the matching row into gDeviceID, gBoardName,
' gIcName and gIcCnt. MC_Open's initialization loop and register 3 choice read those globals, so
' the lookup must succeed before that loop runs.
Option Explicit On
''**************************************************************************
'　機能説明　変数、定数定義、共通関数を格納用
'　ファイル名　Module1.bas
'**************************************************************************
Module Module1

	Public Const IC_A As Short = 0
	Public Const IC_B As Short = 1

	''' <summary>
	''' These values are stored in BD_INFO.IcName and gIcName to tell which IC type a board carries;
	''' they are not device IDs.
	''' </summary>
	Public Const IC_MCX304 As Short = 0
	Public Const IC_MCX314AS As Short = 1

	''' <summary>
	''' This is the number of gBdInfo rows that InitBdInfo fills and that MC_SetBoardInfo searches,
	''' indices 0 to 2.
	''' </summary>
	Public Const SUPPORT_BD_CNT As Short = 3	' MC8080P,MC8043P,MC8082P
	Public Const MAX_IC_CNT As Short = 2			        '見た目上はＩＣは１個

	'IC情報定義
	Structure BD_INFO
		''' <summary>
		''' DeviceID is the key that MC_SetBoardInfo matches against the ID reported by
		''' Nmc_GetBoardInfo, and IcCnt sets how many ICs MC_Open resets and programs.
		''' </summary>
		Dim DeviceID As Short
		Dim BoardName As String
		Dim IcName As Short
		Dim IcCnt As Short
	End Structure

	'各軸定義
	Public Const IP_X As Short = 0			    ' IP軸 X軸
	Public Const IP_Y As Short = 1			    ' IP軸 Y軸
	Public Const IP_Z As Short = 2			    ' IP軸 Z軸
	Public Const IP_U As Short = 3			    ' IP軸 U軸

	'IC数定義
	Public Const gBoardNo As Integer = 0	            ' オープン済みのボードＮｏ設定
	Public Const gIcNo As Integer = 0			    ' 軸を設定（IP軸）
	''' <summary>
	''' MC_SetBoardInfo writes these four globals only when it finds a match, so they keep their
	''' previous values when no row matches.
	''' </summary>
	Public gDeviceID As Short                      ' デバイスＩＤを格納
	Public gBoardName As String                    ' ボード名 を格納
	Public gIcName As Short					            ' IcName
	Public gIcCnt As Short				                    ' IC数を格納

	''' <summary>
	''' VB declares this array with upper bound SUPPORT_BD_CNT, giving indices 0 to 3; only 0 to 2
	''' are filled and searched, so index 3 keeps default values.
	''' </summary>
	Public gBdInfo(SUPPORT_BD_CNT) As BD_INFO     ' ボード情報格納用

	''' <summary>
	''' This must run before MC_Open, because until it does the rows carry no board data for the
	''' device ID lookup to match.
	''' </summary>
	Sub InitBdInfo()
		'MC8043P
		gBdInfo(0).DeviceID = MC8000P_DLL.ID_MC8043P
		gBdInfo(0).BoardName = "MC8043P"            ' ボード名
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

	'************************************************************************
	'    機能      : 初期設定
	'    返り値    : True             ---正常終了
	'    : False            ---ボードオープンエラーor未対応ボード
	'    機能説明  : ボードのオープンと初期化を行う
	'************************************************************************
	Function MC_Open(ByVal No As Integer, ByVal IntrptFlg As Integer) As Boolean
		Dim flg As Short
		Dim DeviceID As Short
		Dim i As Integer

		' A zero return means the open failed and nothing is open, so this path returns without
		' calling Nmc_Close.
		If (MC8000P_DLL.Nmc_Open(No, IntrptFlg) = 0) Then
			MsgBox("ボードをオープンできません！", MsgBoxStyle.OkOnly, Nothing)
			MC_Open = False
			Exit Function
		End If

		' デバイス、ボードのInformation取得
		flg = MC8000P_DLL.Nmc_GetBoardInfo(No, DeviceID)
		' From here on the board is open, so each failure path closes it before returning False.
		If (flg = 0) Then
			MsgBox("ボード情報取得失敗！", MsgBoxStyle.OkOnly, Nothing)
			flg = MC8000P_DLL.Nmc_Close(No)
			MC_Open = False
			Exit Function
		End If

		' ボード情報設定
		If (MC_SetBoardInfo(DeviceID) = False) Then
			' MC_SetBoardInfo sets gIcCnt and gDeviceID, which the loop below and the register 3
			' choice depend on, so an unknown ID stops here before any IC is touched.
			MsgBox("このデバイスＩＤのボード情報はありません。", MsgBoxStyle.OkOnly, Nothing)
			flg = MC8000P_DLL.Nmc_Close(No)
			MC_Open = False
			Exit Function
		End If

		' 初期化
		For i = 0 To gIcCnt - 1
			' The loop runs once per IC with i from 0 to gIcCnt-1, which is one pass for MC8043P
			' and two for MC8080P and MC8082P; on each IC the reset comes before all the register
			' and parameter writes.
			MC8000P_DLL.Nmc_Reset(No, i)

			' インポートプロファイル ------
			' モードレジスタ1: +EDPIN有効,パルス出力モード制限なし,カウンタクリア無制限
			MC8000P_DLL.Nmc_WriteReg1(No, i, &HF, 0)
			' モードレジスタ2: 
			MC8000P_DLL.Nmc_WriteReg2(No, i, &HF, &H2000S)
			' モードレジスタ3:   
			If (gDeviceID = MC8000P_DLL.ID_MC8080P Or gDeviceID = MC8000P_DLL.ID_MC8082P) Then
				MC8000P_DLL.Nmc_WriteReg3(No, i, &HF, &H4F00S)	' '-OT-LMT,+OT+LMT,-OTLMT有効
			Else
				' The only other device ID the table can supply is MC8043P, so that board gets
				' register 3 written with zero.
				MC8000P_DLL.Nmc_WriteReg3(No, i, &HF, 0)
			End If
			' モードレジスタ4: 汎用
			MC8000P_DLL.Nmc_WriteReg4(No, i, 0)
			' モードレジスタ5: 汎用
			MC8000P_DLL.Nmc_WriteReg5(No, i, 0)

			' 加速度オフセット
			MC8000P_DLL.Nmc_AccOfst(No, i, &HF, 0)
			' レンジ設定
			MC8000P_DLL.Nmc_Range(No, i, &HF, 800000)
			' ジャーク設定
			MC8000P_DLL.Nmc_Jerk(No, i, &HF, 1010)
			' 加速度設定
			MC8000P_DLL.Nmc_Acc(No, i, &HF, 100)
			' 減速度設定
			MC8000P_DLL.Nmc_Dec(No, i, &HF, 100)
			' スタート速度設定
			MC8000P_DLL.Nmc_StartSpd(No, i, &HF, 100)
			' 速度設定
			MC8000P_DLL.Nmc_Speed(No, i, &HF, 1000)
			' 駆動パルス設定
			MC8000P_DLL.Nmc_Pulse_VB(No, i, &HF, 10000)
			' コンパレータレジスタ＋設定
			MC8000P_DLL.Nmc_CompP(No, i, &HF, 0)
			' コンパレータレジスタ－設定
			MC8000P_DLL.Nmc_CompM(No, i, &HF, 0)
			' リニアカウンタ設定
			MC8000P_DLL.Nmc_Lp(No, i, &HF, 0)
			' エラカウンタ設定
			MC8000P_DLL.Nmc_Ep(No, i, &HF, 0)
		Next i

		' This is returned once every IC in the loop has been programmed.
		MC_Open = True
	End Function

	'************************************************************************
	'    機能        : ボード情報取得
	'    返り値      : True---正常終了　False---ボードオープンエラーor未対応ボード
	'    機能説明    : 引き数DeviceIDにより、ボード情報設定を行う。
	'    注意        : ライブラリは、ボードオープン成功後に使用できる
	'************************************************************************
	Function MC_SetBoardInfo(ByVal DeviceID As Short) As Boolean
		Dim i As Integer
		' The linear search takes the first row whose DeviceID matches; on no match, no global
		' changes and the function returns False.
		For i = 0 To SUPPORT_BD_CNT - 1
			If (gBdInfo(i).DeviceID = DeviceID) Then
				gDeviceID = gBdInfo(i).DeviceID               ' デバイスＩＤを格納
				gBoardName = gBdInfo(i).BoardName             ' ボード名を格納
				gIcName = gBdInfo(i).IcName                   ' IC名を格納
				gIcCnt = gBdInfo(i).IcCnt                     ' IC数を格納
				MC_SetBoardInfo = True
				Exit Function
			End If
		Next i

		MC_SetBoardInfo = False
	End Function

	' 2軸指定をIpAxis変数に変換する
	Function MakeIp2Axis(ByRef Axis1 As Integer, ByRef Axis2 As Integer) As Integer
		' This packs two axis numbers into 2-bit fields, Axis1 in bits 0-1 and Axis2 in bits 2-3;
		' for IP_Y (1) and IP_U (3) the result is 1 Or 12 = 13, and axes must be 0 to 3 or the
		' fields overlap.
		MakeIp2Axis = Axis1 Or (Axis2 * 4)
	End Function

	' 3軸指定をIpAxis変数に変換する
	Function MakeIp3Axis(ByRef Axis1 As Integer, ByRef Axis2 As Integer, ByRef Axis3 As Integer) As Integer
		' Axis3 goes into bits 4-5; for IP_X, IP_Z and IP_U the result is 0 Or 8 Or 48 = 56.
		MakeIp3Axis = Axis1 Or (Axis2 * 4) Or (Axis3 * 16)
	End Function

	' ＢＰ補間関数のMCXStatusの値からエラーの場合メッセージを表示する
	Sub CheckStatus_BP(ByRef Status As Integer)
		' BP_END shows an information box and each listed error shows a critical box, while a
		' status matching none of the cases shows nothing.
		Select Case Status
			Case MC8000P_DLL.BP_END
				' 正常終了
				MsgBox("正常終了", MsgBoxStyle.Information, "ＢＰ補間")
			Case MC8000P_DLL.BP_CNT_ERR
				' 指定した補間データ数が範囲外です。
				MsgBox("指定した補間データ数が範囲外です", MsgBoxStyle.Critical, "ＢＰ補間")
			Case MC8000P_DLL.BP_ALREADY_EXEC
				' 既に補間実行中です
				MsgBox("既に補間実行中です", MsgBoxStyle.Critical, "ＢＰ補間")
			Case MC8000P_DLL.BP_THREAD_ERR
				' スレッドを起動できませんでした
				MsgBox("スレッドを起動できませんでした", MsgBoxStyle.Critical, "ＢＰ補間")
			Case MC8000P_DLL.BP_MALLOC_ERR
				' メモリを確保できませんでした
				MsgBox("メモリを確保できませんでした", MsgBoxStyle.Critical, "ＢＰ補間")
			Case MC8000P_DLL.BP_PARAM_ERR
				' 引数の値が正しくない
				MsgBox("引数の値が正しくない", MsgBoxStyle.Critical, "ＢＰ補間")
			Case MC8000P_DLL.BP_NOT_OPEN_ERR
				' 指定したボードがオープンされていません
				MsgBox("指定したボードがオープンされていません", MsgBoxStyle.Critical, "ＢＰ補間")
			Case MC8000P_DLL.BP_OTHER_ERR
				' その他のエラーです
				MsgBox("その他のエラーです", MsgBoxStyle.Critical, "ＢＰ補間")
			Case MC8000P_DLL.BP_STOP
				' 補間が途中で停止しました
				MsgBox("補間が途中で停止しました", MsgBoxStyle.Critical, "ＢＰ補間")
			Case MC8000P_DLL.BP_USER_STOP
				' ユーザーが中断しました
				MsgBox("ユーザーが中断しました", MsgBoxStyle.Critical, "ＢＰ補間")
			Case MC8000P_DLL.BP_DRIVE_ERR
				' ボードでエラー発生
				MsgBox("ボードでエラー発生", MsgBoxStyle.Critical, "ＢＰ補間")
		End Select
	End Sub

	' 連続補間関数のMCXStatusの値からエラーの場合メッセージを表示する
	Sub CheckStatus_CIP(ByRef Status As Integer)
		' This follows the same pattern for the continuous interpolation codes, which add
		' CIP_CMD_ERR for a wrong command; any unlisted value shows no message.
		Select Case Status
			Case MC8000P_DLL.CIP_END
				' 正常終了
				MsgBox("正常終了", MsgBoxStyle.Information, "連続補間")
			Case MC8000P_DLL.CIP_CNT_ERR
				' 指定した補間データ数が範囲外です。
				MsgBox("指定した補間データ数が範囲外です", MsgBoxStyle.Critical, "連続補間")
			Case MC8000P_DLL.CIP_ALREADY_EXEC
				' 既に補間実行中です
				MsgBox("既に補間実行中です", MsgBoxStyle.Critical, "連続補間")
			Case MC8000P_DLL.CIP_THREAD_ERR
				' スレッドを起動できませんでした
				MsgBox("スレッドを起動できませんでした", MsgBoxStyle.Critical, "連続補間")
			Case MC8000P_DLL.CIP_MALLOC_ERR
				' メモリを確保できませんでした
				MsgBox("メモリを確保できませんでした", MsgBoxStyle.Critical, "連続補間")
			Case MC8000P_DLL.CIP_CMD_ERR
				' 指定したコマンドが間違っています
				MsgBox("指定したコマンドが間違っています", MsgBoxStyle.Critical, "連続補間")
			Case MC8000P_DLL.CIP_PARAM_ERR
				' 引数の値が正しくない
				MsgBox("引数の値が正しくない", MsgBoxStyle.Critical, "連続補間")
			Case MC8000P_DLL.CIP_NOT_OPEN_ERR
				' 指定したボードがオープンされていません
				MsgBox("指定したボードがオープンされていません", MsgBoxStyle.Critical, "連続補間")
			Case MC8000P_DLL.CIP_OTHER_ERR
				' その他のエラーです
				MsgBox("その他のエラーです", MsgBoxStyle.Critical, "連続補間")
			Case MC8000P_DLL.CIP_STOP
				' 補間が途中で停止しました
				MsgBox("補間が途中で停止しました", MsgBoxStyle.Critical, "連続補間")
			Case MC8000P_DLL.CIP_USER_STOP
				' ユーザーが中断しました
				MsgBox("ユーザーが中断しました", MsgBoxStyle.Critical, "連続補間")
			Case MC8000P_DLL.CIP_DRIVE_ERR
				' ボードでエラー発生
				MsgBox("ボードでエラー発生", MsgBoxStyle.Critical, "連続補間")
		End Select
	End Sub

End Module
