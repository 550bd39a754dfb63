' Holds a table of supported boards keyed by device ID, a per-board-number copy of the matched
' entry, and helpers that open a board and busy-wait on its status. InitBdInfo must run before
' MC_Open, because MC_Open reads the device ID from the driver and matches it against gBdInfo
' through MC_SetBoardInfo, which copies the entry into gMyBdInfo(No). After a match, MC_Open
' resets each IC of the board and writes a fixed set of starting values to it. The wait routines
' spin without sleeping until a status reaches the awaited value.
Option Strict Off
Option Explicit On

Namespace VBSampleC
Module Module1
	Public Const IC_A As Short = 0
	Public Const IC_B As Short = 1
	
	Public Const IC_MCX304 As Short = 0
	Public Const IC_MCX314AS As Short = 1
	
	Public Const MAX_BD_CNT As Short = 16
	Public Const SUPPORT_BD_CNT As Short = 3
	
	' **************************** ボード情報 ****************************
	Public Structure BD_INFO
		Public DeviceID As Short ' デバイスID
		Public BoardName As String ' ボード名称
		Public IcName As Short ' IC名称
		Public IcCnt As Short ' IC個数
	End Structure
	
	''' <summary>
	''' VB upper bounds are inclusive, so gBdInfo has 4 elements, of which InitBdInfo fills 0 to 2,
	''' and gMyBdInfo has 17, indexed by board number.
	''' </summary>
	Public gBdInfo(SUPPORT_BD_CNT) As BD_INFO
	Public gMyBdInfo(MAX_BD_CNT) As BD_INFO

	Public Sub InitBdInfo()
		gBdInfo(0).DeviceID = &HA0A2S ' MC8043P
		gBdInfo(0).BoardName = "MC8043P"
		gBdInfo(0).IcName = IC_MCX314AS
		gBdInfo(0).IcCnt = 1
		
		gBdInfo(1).DeviceID = &HA07DS ' MC8080P
		gBdInfo(1).BoardName = "MC8080P"
		gBdInfo(1).IcName = IC_MCX304
		gBdInfo(1).IcCnt = 2
		
		gBdInfo(2).DeviceID = &HA0D0S ' MC8082P
		gBdInfo(2).BoardName = "MC8082P"
		gBdInfo(2).IcName = IC_MCX304
		gBdInfo(2).IcCnt = 2
	End Sub
	
	Public Function MC_Open(ByVal No As Integer, ByVal IntrptFlg As Integer) As Boolean
		Dim DeviceID As Short
		
		' A zero return from the driver means failure; this path returns False without calling
		' Nmc_Close.
		If Nmc_Open(No, IntrptFlg) = 0 Then
			MC_Open = False
			Exit Function
		End If
		
		' From here on, each failure path closes board No before returning False.
		If Nmc_GetBoardInfo(No, DeviceID) = 0 Then ' 読み込んだ[No]番目のカード情報取得
			MsgBox("ボード情報取得失敗！")
			Nmc_Close(No) ' ドライバークローズ
			MC_Open = False		   ' 戻り値
			Exit Function
		End If
		
		If MC_SetBoardInfo(DeviceID, gMyBdInfo(No)) = False Then
			MsgBox("このデバイスＩＤのボード情報はありません。")
			Nmc_Close(No) ' ドライバークローズ
			MC_Open = False		   ' 戻り値
			Exit Function
		End If

		' ボードハードウェアリセット要求、及び各クラスモジュール初期化
		Dim j As Integer
		' The loop runs IcCnt times, which is 1 or 2 from the matched entry; with 2 it sets up IC
		' 0 and then IC 1.
		For j = 0 To gMyBdInfo(No).IcCnt - 1
			Nmc_Reset(No, j)

			Nmc_WriteReg1(No, j, &HF, 0) ' 出力ファンクション操作
			Nmc_WriteReg2(No, j, &HF, 0) ' 入力ファンクション操作
			' Two of the three table device IDs get the nonzero register 3 value; the remaining
			' one gets 0.
			If (gMyBdInfo(No).DeviceID = &HA07DS) Or (gMyBdInfo(No).DeviceID = &HA0D0S) Then
				Nmc_WriteReg3(No, j, &HF, &H4F00S) ' 停止動作操作
			Else
				Nmc_WriteReg3(No, j, &HF, 0) ' 停止動作操作
			End If
			
			Nmc_WriteReg4(No, j, 0) ' 割り込み操作
			Nmc_WriteReg5(No, j, 0) ' 制御動作操作
			Nmc_AccOfst(No, j, &HF, 0) ' 加速度補正
			Nmc_Range(No, j, &HF, 800000) ' レンジ値
			Nmc_Jerk(No, j, &HF, 1010) ' ジャーク補正値
			Nmc_Acc(No, j, &HF, 100) ' 加速度
			Nmc_Dec(No, j, &HF, 100) ' 減速度
			Nmc_StartSpd(No, j, &HF, 100) ' 初速度
			Nmc_Speed(No, j, &HF, 1000) ' 運転速度
			' This starting count of 10000 matches the default pulse text that FormC_Load puts in
			' each opened row.
			Nmc_Pulse_VB(No, j, &HF, 10000) ' パルス数
			Nmc_CompP(No, j, &HF, 0) ' コンパレータ（＋ﾘﾐｯﾄ）
			Nmc_CompM(No, j, &HF, 0) ' コンパレータ（－ﾘﾐｯﾄ）
			Nmc_Lp(No, j, &HF, 0) ' ターゲット値
			Nmc_Ep(No, j, &HF, 0) ' エンコーダー値
		Next j
		
		MC_Open = True
	End Function
	
	Public Function MC_SetBoardInfo(ByVal DeviceID As Short, ByRef MyBdInfo As BD_INFO) As Boolean
		Dim i As Integer
		' A linear search in which the first match wins; on no match, MyBdInfo is left unchanged.
		For i = 0 To SUPPORT_BD_CNT - 1
			If gBdInfo(i).DeviceID = DeviceID Then
				MyBdInfo.DeviceID = gBdInfo(i).DeviceID
				MyBdInfo.BoardName = gBdInfo(i).BoardName
				MyBdInfo.IcName = gBdInfo(i).IcName
				MyBdInfo.IcCnt = gBdInfo(i).IcCnt
				MC_SetBoardInfo = True
				Exit Function
			End If
		Next i
		
		MC_SetBoardInfo = False
	End Function
	
	Public Sub wait1(ByRef No As Integer, ByRef IcNo As Integer, ByRef Axis As Integer)
		
		' This spins, with no timeout, until the Axis bits of register 0 all read zero; the ByRef
		' arguments are never changed.
		While (Nmc_ReadReg0(No, IcNo) And Axis) <> 0
		End While
	End Sub
	
	Public Sub wait2(ByRef No As Integer, ByRef IcNo As Integer, ByRef Axis As Integer)
		
		While Nmc_GetDriveStatus(No, IcNo, Axis) <> 0
		End While
	End Sub
	
	Public Sub next_wait1(ByRef No As Integer, ByRef IcNo As Integer)
		
		' The sense is reversed here: the loop waits until bit &H200 becomes set.
		While (Nmc_ReadReg0(No, IcNo) And &H200S) = 0
		End While
	End Sub
	
	Public Sub next_wait2(ByRef No As Integer, ByRef IcNo As Integer)
		
		While Nmc_GetCNextStatus(No, IcNo) = 0
		End While
	End Sub
	
	Public Sub bp_wait1(ByRef No As Integer, ByRef IcNo As Integer)
		
		' The loop continues only while both bits of &H6000 are set, and it exits as soon as
		' either one clears.
		While (Nmc_ReadReg0(No, IcNo) And &H6000S) = &H6000S
		End While
	End Sub
	
	Public Sub bp_wait2(ByRef No As Integer, ByRef IcNo As Integer)
		
        ' The loop spins while the returned value equals 3 and stops at any other value.
        While Nmc_GetBpSc(No, IcNo) = 3
        End While
	End Sub

End Module
End Namespace
