' Declares the Visual Basic interface to the native MC8043P.DLL motion-control library. No logic
' runs here, and every behaviour comes from the DLL entry points declared below. The module holds
' the structure layouts passed by reference to the auto-preload execution functions, the command
' codes written to WR0, the register index constants, the axis bit masks and the result codes
' those functions return. Most declarations take a board number, No, as their first argument.
' Helpers such as the polling loops in Module1 combine these reads with the mask constants.
Option Strict Off
Option Explicit On 
Namespace VBSample
Module MC8043P_DLL
	
	'-------------------------------------------------
	'MC Structure
	'-------------------------------------------------
	Structure DATA_2BP
		''' <summary>
		''' Passed ByRef to Nmc_2BPExec and Nmc_2BPExec_BG together with a DataCnt. The four Short
		''' fields must keep this order and type, because they set the offsets the native side
		''' reads.
		''' </summary>
		Dim Bp1p As Short '1軸Ｐ端子の相手軸ビット情報
		Dim Bp1m As Short '1軸Ｍ端子の相手軸ビット情報
		Dim Bp2p As Short '2軸Ｐ端子の相手軸ビット情報
		Dim Bp2m As Short '2軸Ｍ端子の相手軸ビット情報
	End Structure
	''' <summary>
	''' Same layout as DATA_2BP with a third axis pair added. Only the 3BP execution functions take
	''' it, and its field order is fixed in the same way.
	''' </summary>
	Structure DATA_3BP
		Dim Bp1p As Short '1軸Ｐ端子の相手軸ビット情報
		Dim Bp1m As Short '1軸Ｍ端子の相手軸ビット情報
		Dim Bp2p As Short '2軸Ｐ端子の相手軸ビット情報
		Dim Bp2m As Short '2軸Ｍ端子の相手軸ビット情報
		Dim Bp3p As Short '3軸Ｐ端子の相手軸ビット情報
		Dim Bp3m As Short '3軸Ｍ端子の相手軸ビット情報
	End Structure
	''' <summary>
	''' Element type for Nmc_2CIPExec and Nmc_2CIPExec_BG. The two leading Shorts fill four bytes,
	''' so the Integer fields after them start on a four-byte boundary. Changing a field's type or
	''' order changes every offset after it.
	''' </summary>
	Structure DATA_2CIP
		Dim Cmd As Short
		Dim Speed As Short
		Dim EndP1 As Integer
		Dim EndP2 As Integer
		Dim Center1 As Integer
		Dim Center2 As Integer
	End Structure
	''' <summary>
	''' Element type for the 3CIP functions. Unlike DATA_2CIP, Speed comes last, after three Integer
	''' end points, so the two structures are not interchangeable.
	''' </summary>
	Structure DATA_3CIP
		Dim EndP1 As Integer
		Dim EndP2 As Integer
		Dim EndP3 As Integer
		Dim Speed As Short
	End Structure
	
	'-------------------------------------------------
	'コマンド定義（WR0 に対するコマンド）
	'-------------------------------------------------
	'(1)駆動関連
	Public Const CMD_F_DRV_P As Short = 32 's00100000 ＣＷ方向にＦ型駆動
	''' <summary>
	''' Each code from here to CMD_STOP_SUDDEN is the previous one plus 1, so this one is 33 and the
	''' group runs 32 through 39. Inserting or deleting a constant shifts every later value.
	''' </summary>
	Public Const CMD_F_DRV_M As Short = CMD_F_DRV_P + 1 's00100001 ＣＣＷ方向にＦ型駆動
	Public Const CMD_C_DRV_P As Short = CMD_F_DRV_M + 1 's00100010 ＣＷ方向に原点復帰Ｃ型駆動
	Public Const CMD_C_DRV_M As Short = CMD_C_DRV_P + 1 's00100011 ＣＣＷ方向に原点復帰Ｃ型駆動
	
	'(2)駆動停止関連
	Public Const CMD_START_HOLD As Short = CMD_C_DRV_M + 1    's00100100 ＳＴＡＲＴ－ＨＯＬＤ
	Public Const CMD_START_FREE As Short = CMD_START_HOLD + 1 's00100101 ＳＴＡＲＴ－ＦＲＥＥ（ｵｰﾄﾌﾟﾘﾛｰﾄﾞ用）
	''' <summary>
	''' Aliases CMD_START_FREE, so both names send 37, and CMD_STOP_DEC below is therefore 38, not
	''' 39.
	''' </summary>
	Public Const CMD_STP_STS_CLR As Short = CMD_START_FREE    's00100101 ＳＴＰ＆ステータスクリア（ｵｰﾄﾌﾟﾘﾛｰﾄﾞ用）
	Public Const CMD_STOP_DEC As Short = CMD_STP_STS_CLR + 1  's00100110 減速停止
	Public Const CMD_STOP_SUDDEN As Short = CMD_STOP_DEC + 1  's00100111 急停止
	
	'(3)割り込み制御関連
	Public Const CMD_IP_2ST As Short = 48                  's00110000 バック・ストップ（2軸）
	''' <summary>
	''' Chained like the drive group: 48 plus one per constant, ending at 61 for CMD_IP_INTRPT_CLR.
	''' The binary in each trailing comment has to agree with that count.
	''' </summary>
	Public Const CMD_IP_3ST As Short = CMD_IP_2ST + 1      's00110001 バック・ストップ（3軸）
	Public Const CMD_IP_CW As Short = CMD_IP_3ST + 1       's00110010 その軸のコマンドがＣＷ方向の時に割り込みを行う
	Public Const CMD_IP_CCW As Short = CMD_IP_CW + 1       's00110011 その軸のコマンドがＣＣＷ方向の時に割り込みを行う
	Public Const CMD_IP_2BP As Short = CMD_IP_CCW + 1      's00110100 割り込み２軸バックパルス動作
	Public Const CMD_IP_3BP As Short = CMD_IP_2BP + 1      's00110101 割り込み３軸バックパルス動作
	Public Const CMD_BP_ENABLED As Short = CMD_IP_3BP + 1  's00110110 バックパルスを有効にする
	Public Const CMD_BP_DISABLED As Short = CMD_BP_ENABLED + 1 's00110111 バックパルスを無効にする
	Public Const CMD_BP_STACK As Short = CMD_BP_DISABLED + 1   's00111000 バックパルス有効時にすでに割り込みがかかっている場合に、
	'バックパルス発生後にバックパルスを出力する
	Public Const CMD_BP_CLR As Short = CMD_BP_STACK + 1   's00111001 バックパルス発生要求ラッチをクリアする
	Public Const CMD_IP_1STEP As Short = CMD_BP_CLR + 1   's00111010 割り込みコマンドを一つ実行する
	
	Public Const CMD_IP_DEC_VALID As Short = CMD_IP_1STEP + 1 's00111011 減速割り込みを許可する
	Public Const CMD_IP_DEC_INVALID As Short = CMD_IP_DEC_VALID + 1 's00111100 減速割り込みを禁止する
	Public Const CMD_IP_INTRPT_CLR As Short = CMD_IP_DEC_INVALID + 1 's00111101 割り込みを解除する
	
	'(4)動作モード関連
	Public Const CMD_HOME_EXEC As Short = 98    's01100010 机上スタートを実行する
	Public Const CMD_DEVCTR_CLR As Short = 99   's01100011 偏差カウンタクリア
	Public Const CMD_SYNC_ACTIVE As Short = 101 's01100101 シンクロナスシンク有効
	
	''' <summary>
	''' Lies outside both the 32–61 range and the 98–101 range used by the other WR0 codes.
	''' </summary>
	Public Const CMD_NOP As Short = 15 's00001111 ＮＯＰ
	
	'---------------------------------------------------------------------
	' 定数定義（戻り値）
	'---------------------------------------------------------------------
	' コマンド実行確認用メッセージ
	Public Const WM_BP_END As Short = &H401s
	Public Const WM_CIP_END As Short = &H402s
	
	' Nmc_2BPExec_BG()関数、Nmc_3BPExec_BG関数用戻り値
	Public Const BP_START As Short = &H101s 'スレッド起動成功
	Public Const BP_END As Short = &H102s 'スレッド終了
	Public Const BP_CNT_ERR As Short = &H111s 'スレッド起動失敗（データのカウント値設定失敗）
	Public Const BP_ALREADY_EXEC As Short = &H112s '既にバックパルス中のため重複起動不可
	Public Const BP_THREAD_ERR As Short = &H113s 'スレッド起動失敗
	Public Const BP_MALLOC_ERR As Short = &H114s 'データ作成用メモリ確保の失敗
	Public Const BP_STOP As Short = &H121s 'スレッド停止（ファンクション停止）
	Public Const BP_USER_STOP As Short = &H122s 'スレッド停止（ユーザー停止）
	Public Const BP_DRIVE_ERR As Short = &H123s 'スレッド停止（ドライブエラー)
	
	' Nmc_2CIPExec_BG(),Nmc_3CIPExec_BG()関数用戻り値
	Public Const CIP_START As Short = &H201s 'スレッド起動成功
	Public Const CIP_END As Short = &H202s 'スレッド終了
	Public Const CIP_CNT_ERR As Short = &H211s 'スレッド起動失敗（データのカウント値設定失敗）
	Public Const CIP_ALREADY_EXEC As Short = &H212s '既に割込中のため重複起動不可
	Public Const CIP_THREAD_ERR As Short = &H213s 'スレッド起動失敗
	Public Const CIP_MALLOC_ERR As Short = &H214s 'データ作成用メモリ確保失敗
	Public Const CIP_CMD_ERR As Short = &H215s '割込コマンドエラー
	Public Const CIP_STOP As Short = &H221s 'スレッド停止（ファンクション停止）
	Public Const CIP_USER_STOP As Short = &H222s 'スレッド停止（ユーザー停止）
	Public Const CIP_DRIVE_ERR As Short = &H223s 'スレッド停止（ドライブエラー)
	
	
	'-------------------------------------------------
	'レジスタ定数定義
	'-------------------------------------------------
	'Write用
	Public Const MCX314_WR0 As Integer = &H0 '駆動コマンド
	Public Const MCX314_WR1 As Integer = &H1 's00000001 駆動方式、ドライバタイミング等の設定コマンド（Write only)
	Public Const MCX314_WR2 As Integer = &H2 'インタフェース、入力ロジック・フィルタ・位相差信号の設定コマンド（Write only)
	Public Const MCX314_WR3 As Integer = &H3 '減速停止条件有効ビット設定用レジスタ
	Public Const MCX314_WR4 As Integer = &H4 'パルス幅データレジスタ
	Public Const MCX314_WR5 As Integer = &H5 'バックパルス幅データレジスタ
	Public Const MCX314_WR6 As Integer = &H6 'WR3と併用時の減速停止条件、減速停止有効曲線線指定、ｵｰﾄ原点復帰時の近端減速停止指定
	Public Const MCX314_WR7 As Integer = &H7 'シンクロナスシンク動作の制御
	
	'Read用
	Public Const MCX314_RR0 As Integer = &H0 'ステータスレジスタ(Read only)
	Public Const MCX314_RR1 As Integer = &H1 'ドライバタイミング及びその他状態設定(Read only)
	Public Const MCX314_RR2 As Integer = &H2 'インタフェース、入力ロジック・フィルタ・位相差信号の状態(Read only)
	Public Const MCX314_RR3 As Integer = &H3 '減速停止条件有効ビット設定状態(Read only)
	Public Const MCX314_RR4 As Integer = &H4 '偏差カウンタ値の読出(Read only)
	Public Const MCX314_RR5 As Integer = &H5 '位置カウンタＬＳＩ値の読出(Read only)
	Public Const MCX314_RR6 As Integer = &H6 '位置カウンタＭＳＩ値の読出(Read only)
	Public Const MCX314_RR7 As Integer = &H7 'フラグレジスタ(Read only)
	
	'軸選択
	Public Const AXIS_ALL As Short = &HFs   '全軸
	Public Const AXIS_X As Short = &H1s      'Ｘ軸
	Public Const AXIS_Y As Short = &H2s      'Ｙ軸
	Public Const AXIS_Z As Short = &H4s      'Ｚ軸
	Public Const AXIS_U As Short = &H8s      'Ｕ軸
	Public Const AXIS_NONE As Short = &H0s   '対象軸なし
	
	'-------------------------------------------------
	'01．ボードの初期化(3.1)
	'-------------------------------------------------
	Public Declare Ansi Function OpenMC8043P Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	''' <summary>
	''' Takes a raw address, adr, rather than going through the Nmc_ register helpers below.
	''' </summary>
	Public Declare Ansi Function InpMC8043P Lib "MC8043P.DLL" (ByVal No As Integer, ByVal adr As Integer) As Integer
	Public Declare Ansi Sub OutpMC8043P Lib "MC8043P.DLL" (ByVal No As Integer, ByVal adr As Integer, ByVal Dat As Integer)
	Public Declare Ansi Function CloseMC8043P Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	Public Declare Ansi Function CloseAllMC8043P Lib "MC8043P.DLL" () As Integer
	
	'-------------------------------------------------
	'02．コマンド制御(3.2)
	'-------------------------------------------------
	Public Declare Ansi Sub Nmc_Reset Lib "MC8043P.DLL" (ByVal No As Integer)
	''' <summary>
	''' Axis takes a mask built from the AXIS_ constants and cmd takes one of the CMD_ codes.
	''' Nmc_Command_IP below takes no Axis argument.
	''' </summary>
	Public Declare Ansi Sub Nmc_Command Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal cmd As Integer) '駆動指令(WR0への書込)
	Public Declare Ansi Sub Nmc_Command_IP Lib "MC8043P.DLL" (ByVal No As Integer, ByVal cmd As Integer) '駆動指令(WR0への書込)
	
	'-------------------------------------------------
	'03．レジスタ制御(3.3)
	'-------------------------------------------------
	'書込
	Public Declare Ansi Sub Nmc_WriteReg0 Lib "MC8043P.DLL" (ByVal No As Integer, ByVal wdata As Integer)
	''' <summary>
	''' Among the writers, only those for WR1 to WR3 take an Axis argument. The others address the
	''' board by No alone.
	''' </summary>
	Public Declare Ansi Sub Nmc_WriteReg1 Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer)
	Public Declare Ansi Sub Nmc_WriteReg2 Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer)
	Public Declare Ansi Sub Nmc_WriteReg3 Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer)
	Public Declare Ansi Sub Nmc_WriteReg4 Lib "MC8043P.DLL" (ByVal No As Integer, ByVal wdata As Integer)
	Public Declare Ansi Sub Nmc_WriteReg5 Lib "MC8043P.DLL" (ByVal No As Integer, ByVal wdata As Integer)
	Public Declare Ansi Sub Nmc_WriteReg6 Lib "MC8043P.DLL" (ByVal No As Integer, ByVal wdata As Integer)
	Public Declare Ansi Sub Nmc_WriteReg7 Lib "MC8043P.DLL" (ByVal No As Integer, ByVal wdata As Integer)
	'読込
	Public Declare Ansi Function Nmc_ReadReg0 Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	Public Declare Ansi Function Nmc_ReadReg1 Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer) As Integer
	Public Declare Ansi Function Nmc_ReadReg2 Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer) As Integer
	Public Declare Ansi Function Nmc_ReadReg4 Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	Public Declare Ansi Function Nmc_ReadReg5 Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	Public Declare Ansi Function Nmc_ReadReg6 Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	Public Declare Ansi Function Nmc_ReadReg7 Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	
	'-------------------------------------------------
	'04．パラメータを設定(3.4)
	'-------------------------------------------------
	Public Declare Ansi Sub Nmc_Range Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer) '速度レンジ　設定
	Public Declare Ansi Sub Nmc_Jerk Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer) 'ジャーク　設定
	Public Declare Ansi Sub Nmc_Acc Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer) 'Ｔ１加速レート　設定
	Public Declare Ansi Sub Nmc_Dec Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer) 'Ｔ１減速レート　設定
	Public Declare Ansi Sub Nmc_StartSpd Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer) '初期速度　設定
	Public Declare Ansi Sub Nmc_Speed Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer) 'Ｔ２速度　設定
	Public Declare Ansi Sub Nmc_Center Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer) '円弧中心座標　設定
	Public Declare Ansi Sub Nmc_Lp Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer) 'Ｔ１目標位置　設定
	Public Declare Ansi Sub Nmc_Ep Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer) 'Ｔ２終点座標　設定
	Public Declare Ansi Sub Nmc_CompP Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer) '機械系以外のCW方向検出マージン設定
	Public Declare Ansi Sub Nmc_CompM Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer) '機械系以外のCCW方向検出マージン設定
	Public Declare Ansi Sub Nmc_AccOfst Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer) '加速中の自動減速移行速度設定
	Public Declare Ansi Sub Nmc_DJerk Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer)
	Public Declare Ansi Sub Nmc_HomeSpd Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer) '原点復帰速度設定
	Public Declare Ansi Sub Nmc_Pulse_VB Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Double) 'パルス出力幅設定
	Public Declare Ansi Sub Nmc_DecP_VB Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Double) '減速開始点　設定
	
	
	
	'-------------------------------------------------
	'05．詳細設定(3.5)
	'-------------------------------------------------
	Public Declare Ansi Sub Nmc_ExpMode Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal EM6_data As Integer, ByVal EM7_data As Integer) '拡張モード設定
	Public Declare Ansi Sub Nmc_SyncMode Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal SM6_data As Integer, ByVal SM7_data As Integer) 'シンクロナスモード設定
	
	'-------------------------------------------------
	'6．偏差カウンタ、位置カウンタの状態(3.6)
	'-------------------------------------------------
	Public Declare Ansi Function Nmc_ReadLp Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer) As Integer '位置カウンタ（WR5（LSI）、WR6（MSI）)読出
	Public Declare Ansi Function Nmc_ReadEp Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer) As Integer '偏差カウンタ（RR4）読出
	
	'-------------------------------------------------
	'7．現在の速度、レジスタ(WR4)、シンクロナスバッファの状態(3.7)
	'-------------------------------------------------
	Public Declare Ansi Function Nmc_ReadSpeed Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer) As Integer '速度　読出
	Public Declare Ansi Function Nmc_ReadAccDec Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer) As Integer '加減速パルス幅　読出
	Public Declare Ansi Function Nmc_ReadSyncBuff Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer) As Integer 'シンクロナスバッファ　読出
	
	'-------------------------------------------------
	'8．ステータスの読出（機械系制御）(3.8.1)
	'-------------------------------------------------
	Public Declare Ansi Function Nmc_GetDriveStatus Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer) As Integer 'ドライブステータスの読出（以下のFUNを用いて解析）
	''' <summary>
	''' Module1.next_wait2 polls this until it returns nonzero, as an alternative to masking RR0
	''' with &amp;H200 in next_wait1.
	''' </summary>
	Public Declare Ansi Function Nmc_GetCNextStatus Lib "MC8043P.DLL" (ByVal No As Integer) As Integer 'COMMAND NEXT STATUSビットの状態を返す
	
	'-------------------------------------------------
	'9．ステータスの読出（オートプリロード制御）(3.8.2)
	'-------------------------------------------------
	Public Declare Ansi Function Nmc_GetBpSc Lib "MC8043P.DLL" (ByVal No As Integer) As Integer 'ＲＲ0のビット13と14の状態を返す
	
	'-------------------------------------------------
	'10．上級者用のコマンド(3.9)
	'-------------------------------------------------
	Public Declare Ansi Sub Nmc_WriteRegSetAxis Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal RegNumber As Integer, ByVal wdata As Integer)
	Public Declare Ansi Function Nmc_ReadRegSetAxis Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal RegNumber As Integer) As Integer
	Public Declare Ansi Sub Nmc_WriteData Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal cmd As Integer, ByVal wdata As Integer)
	''' <summary>
	''' Like Nmc_WriteData, but with two data words, named WR6_data and WR7_data.
	''' </summary>
	Public Declare Ansi Sub Nmc_WriteData2 Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal cmd As Integer, ByVal WR6_data As Integer, ByVal WR7_data As Integer)
	Public Declare Ansi Function Nmc_ReadData Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal cmd As Integer) As Integer
	
	'-------------------------------------------------
	'11．オートプリロード駆動制御用コマンド(4)
	'-------------------------------------------------
	Public Declare Ansi Function Nmc_2BPExec Lib "MC8043P.DLL" (ByVal No As Integer, ByRef Data2Bp As DATA_2BP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal ContinueFlg As Integer) As Integer
	Public Declare Ansi Function Nmc_3BPExec Lib "MC8043P.DLL" (ByVal No As Integer, ByRef Data3Bp As DATA_3BP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal ContinueFlg As Integer) As Integer
	Public Declare Ansi Function Nmc_2BPExec_BG Lib "MC8043P.DLL" (ByVal User_hWnd As Integer, ByVal No As Integer, ByRef Data2Bp As DATA_2BP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal ContinueFlg As Integer) As Integer
	Public Declare Ansi Function Nmc_3BPExec_BG Lib "MC8043P.DLL" (ByVal User_hWnd As Integer, ByVal No As Integer, ByRef Data3Bp As DATA_3BP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal ContinueFlg As Integer) As Integer
	''' <summary>
	''' The CIP forms add SpdChgFlg between IpAxis and ContinueFlg. All of these are Integers, so
	''' swapping two arguments would not be caught at compile time.
	''' </summary>
	Public Declare Ansi Function Nmc_2CIPExec Lib "MC8043P.DLL" (ByVal No As Integer, ByRef Data2Cip As DATA_2CIP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal SpdChgFlg As Integer, ByVal ContinueFlg As Integer) As Integer
	Public Declare Ansi Function Nmc_3CIPExec Lib "MC8043P.DLL" (ByVal No As Integer, ByRef Data3Cip As DATA_3CIP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal SpdChgFlg As Integer, ByVal ContinueFlg As Integer) As Integer
	Public Declare Ansi Function Nmc_2CIPExec_BG Lib "MC8043P.DLL" (ByVal User_hWnd As Integer, ByVal No As Integer, ByRef Data2Cip As DATA_2CIP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal SpdChgFlg As Integer, ByVal ContinueFlg As Integer) As Integer
	Public Declare Ansi Function Nmc_3CIPExec_BG Lib "MC8043P.DLL" (ByVal User_hWnd As Integer, ByVal No As Integer, ByRef Data3Cip As DATA_3CIP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal SpdChgFlg As Integer, ByVal ContinueFlg As Integer) As Integer
	
	Public Declare Ansi Function Nmc_IPStop Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	
	'-------------------------------------------------
	' MC8041P Only
	'-------------------------------------------------
	'-------------------------------------------------
	'01．ボードの初期化(8.1)
	'-------------------------------------------------
	Public Declare Ansi Function OpenMC8041P Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	Public Declare Ansi Function InpMC8041P Lib "MC8043P.DLL" (ByVal No As Integer, ByVal adr As Integer) As Integer
	Public Declare Ansi Sub OutpMC8041P Lib "MC8043P.DLL" (ByVal No As Integer, ByVal adr As Integer, ByVal Dat As Integer)
	Public Declare Ansi Function CloseMC8041P Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	''' <summary>
	''' Declared as a Sub, so unlike CloseAllMC8043P it returns no status.
	''' </summary>
	Public Declare Ansi Sub CloseAllMC8041P Lib "MC8043P.DLL" ()
	
	
	
	'-------------------------------------------------
	' MC8043 Only
	'-------------------------------------------------
	Public Declare Ansi Function OpenCard Lib "MC8043P.DLL" (ByVal isr As Integer) As Integer
	Public Declare Ansi Function CloseCard Lib "MC8043P.DLL" () As Integer
	Public Declare Ansi Sub OutW Lib "MC8043P.DLL" (ByVal adr As Short, ByVal data As Integer)
	Public Declare Ansi Function InW Lib "MC8043P.DLL" (ByVal adr As Short) As Integer
	'NEW
	Public Declare Ansi Function OpenCard_N Lib "MC8043P.DLL" (ByVal No As Integer, ByVal isr As Integer) As Integer
	Public Declare Ansi Function CloseCard_N Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	Public Declare Ansi Function CloseCard_all Lib "MC8043P.DLL" () As Integer
	Public Declare Ansi Sub OutW_N Lib "MC8043P.DLL" (ByVal No As Integer, ByVal adr As Short, ByVal data As Integer)
	Public Declare Ansi Function InW_N Lib "MC8043P.DLL" (ByVal No As Integer, ByVal adr As Short) As Integer
	
End Module
End Namespace
