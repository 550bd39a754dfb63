Option Strict Off
Option Explicit On
Namespace MC_SampleI
''' <summary>
''' Declarations for MC8043P.DLL. In VB.NET Short is 16 bits, Integer 32 bits and Double 8 bytes.
''' These types fix what each exported function receives, so change one only to match the DLL.
''' </summary>
Module MC8043P_DLL
	'**************************************************************
	' BCR Command define
	'**************************************************************
	Public Const CMD_F_DRV_P As Short = &H20S '32: Fix pulse drive CW
	Public Const CMD_F_DRV_M As Short = &H21S '33: Fix pulse drive CCW
	
	Public Const CMD_C_DRV_P As Short = &H22S '34: Continue drive CW
	Public Const CMD_C_DRV_M As Short = &H23S '35: Continue drive CCW
	Public Const CMD_START_HOLD As Short = &H24S '36: Command start & Pulse output & Counter hold
	Public Const CMD_START_FREE As Short = &H25S '37: Command start & Pulse output & smooth stop
	''' <summary>
	''' This holds the same value, &amp;H25, as CMD_START_FREE, so code comparing command values
	''' cannot tell the two apart.
	''' </summary>
	Public Const CMD_STP_STS_CLR As Short = &H25S '37: All fflg register clear
	Public Const CMD_STOP_DEC As Short = &H26S '38: Slow stop
	Public Const CMD_STOP_SUDDEN As Short = &H27S '39: Sudden stop
	Public Const CMD_IP_2ST As Short = &H30S '48: 2 axes line interpolation command
	Public Const CMD_IP_3ST As Short = &H31S '49: 3 axes line interpolation command
	Public Const CMD_IP_CW As Short = &H32S '50: Circular interpolation CW
	Public Const CMD_IP_CCW As Short = &H33S '51: Circular interpolation CCW
	Public Const CMD_IP_2BP As Short = &H34S '52: 2 axes buffer continue command
	Public Const CMD_IP_3BP As Short = &H35S '53: 3 axes buffer continue command
	Public Const CMD_BP_ENABLED As Short = &H36S '54: Enable buffer continue command
	Public Const CMD_BP_DISABLED As Short = &H37S '55: Disable buffer continue command
	Public Const CMD_BP_STACK As Short = &H38S '56: Stories buffer under conditions of command
	'cleared bufferdata
	Public Const CMD_BP_CLR As Short = &H39S '57: Clear buffer data
	Public Const CMD_IP_1STEP As Short = &H3AS '58: Forbid interpolation deceleration conditions of command
	Public Const CMD_IP_DEC_VALID As Short = &H3BS '59: Enable interpolation deceleration conditions of command
	Public Const CMD_IP_DEC_INVALID As Short = &H3CS '60: Disable interpolation deceleration conditions of command
	Public Const CMD_IP_INTRPT_CLR As Short = &H3DS '61: Cleared interpolation flg of register 7
	Public Const CMD_HOME_EXEC As Short = &H62S '98: Clear internal position counter of command
	Public Const CMD_DEVCTR_CLR As Short = &H63S '99: Clear deviation of command
	Public Const CMD_SYNC_ACTIVE As Short = &H65S '101: Synchronic of command
	Public Const CMD_NOP As Short = &HFS '15: No operation
	
	''' <summary>
	''' VB structures are sequential by default, so field order and types are the layout the DLL
	''' reads through the ByRef argument. DATA_2BP is four Shorts, 8 bytes.
	''' </summary>
	Public Structure DATA_2BP
		Dim Bp1p As Short '< X Axis continuous data
		Dim Bp1m As Short '< X Axis
		Dim Bp2p As Short '< Y Axis
		Dim Bp2m As Short '< Y Axis
	End Structure
	
	'2 Axis continuous data
	Public Structure DATA_2CIP
		''' <summary>
		''' Two Shorts come before four Integers: 2 + 2 = 4 bytes precede the first Integer, so
		''' there is no padding and the size is 20 bytes. Reordering the fields would change that.
		''' </summary>
		Dim Cmd As Short '< Continuous interrupt command
		Dim Speed As Short '< speed
		Dim EndP1 As Integer '< Stop angle of CW-side X-axis
		Dim EndP2 As Integer '< Stop angle of CW-side Y-axis
		Dim Center1 As Integer '< Center coordinates of X-axis
		Dim Center2 As Integer '< Center coordinates ot Y-axis
	End Structure
	
	'3 Axis continuous data
	Public Structure DATA_3BP
		Dim Bp1p As Short
		Dim Bp1m As Short
		Dim Bp2p As Short
		Dim Bp2m As Short
		Dim Bp3p As Short
		Dim Bp3m As Short
	End Structure
	
	'3 Axes continuous data
	Public Structure DATA_3CIP
		''' <summary>
		''' Three Integers then one Short: 12 + 2 = 14 bytes, padded to 16 to keep Integer alignment
		''' under default packing.
		''' </summary>
		Dim EndP1 As Integer '< Stop angle of X-axis
		Dim EndP2 As Integer '< Stop angle of Y-axis
		Dim EndP3 As Integer '< Stop angle of Z-axis
		Dim Speed As Short '< speed
	End Structure
	
	'**************************************************************
	'BCRAxis. Controllable axis
	'**************************************************************
	Public Const AXIS_ALL As Short = &HFS '15
	''' <summary>
	''' Each axis is one bit, so axes combine with Or: AXIS_X Or AXIS_Y = 3, and all four give 15 =
	''' AXIS_ALL.
	''' </summary>
	Public Const AXIS_X As Short = &H1S '1
	Public Const AXIS_Y As Short = &H2S '2
	Public Const AXIS_Z As Short = &H4S '4
	Public Const AXIS_U As Short = &H8S '8
	Public Const AXIS_NONE As Short = &H0S '0
	
	'********************************************************
	' Constant
	' Constant for MC8043P
	'********************************************************
	Public Const MCX314_WR0 = &H0 'Read
	Public Const MCX314_WR1 = &H1 'Write
	Public Const MCX314_WR2 = &H2 'Write
	Public Const MCX314_WR3 = &H3 'Write
	Public Const MCX314_WR4 = &H4 'Read/Write
	Public Const MCX314_WR5 = &H5 'Read/Write
	Public Const MCX314_WR6 = &H6 'Write
	Public Const MCX314_WR7 = &H7 'Read/Write
	Public Const MCX314_RR0 = &H0 'Read
	Public Const MCX314_RR1 = &H1 'Read
	Public Const MCX314_RR2 = &H2 'Read
	Public Const MCX314_RR3 = &H3 'Read
	Public Const MCX314_RR4 = &H4 'Read
	Public Const MCX314_RR5 = &H5 'Read
	Public Const MCX314_RR6 = &H6 'Read
	Public Const MCX314_RR7 = &H7 'Read
	
	''' <summary>
	''' The codes group by value: &amp;H101 and &amp;H102 are start and end, &amp;H111 to &amp;H114
	''' are errors, and &amp;H121 to &amp;H123 are stop causes. The CIP codes repeat this pattern
	''' under &amp;H2xx, so a high byte of 1 or 2 tells which kind of run reported.
	''' </summary>
	Public Const BP_START As Short = &H101S '257: Buffer continuous starts
	Public Const BP_END As Short = &H102S '258: Buffer continuous terminated
	Public Const BP_CNT_ERR As Short = &H111S '273: Error for a lack of continuous data in the buffer
	Public Const BP_ALREADY_EXEC As Short = &H112S '274: Already the buffer continuous running
	Public Const BP_THREAD_ERR As Short = &H113S '275:  Failure thread start
	Public Const BP_MALLOC_ERR As Short = &H114S '276:  Failure of dma buffer(only in 16i execute application)
	Public Const BP_STOP As Short = &H121S '289: Stop factor is error, Loss of Spee etc.
	Public Const BP_USER_STOP As Short = &H122S '290: Stop factor is user stop (Nmc_IPStop function or the stop factor of Limit,ORG)
	Public Const BP_DRIVE_ERR As Short = &H123S '291: Stop factor is drive error
	''' <summary>
	''' &amp;H401 is WM_USER (&amp;H400) + 1, inside the range Windows leaves for private window
	''' messages; WM_CIP_END is + 2.
	''' </summary>
	Public Const WM_BP_END As Short = &H401S '1025: Termination message
	
	Public Const CIP_START As Short = &H201S '513: Continuous interrupt starts
	Public Const CIP_END As Short = &H202S '514: Continuous interrupt terminated
	Public Const CIP_CNT_ERR As Short = &H211S '529: Error for a lack of continuous data in the buffer
	Public Const CIP_ALREADY_EXEC As Short = &H212S '530: Continuous interrupt already in progress
	Public Const CIP_THREAD_ERR As Short = &H213S '531: Failure thread start
	Public Const CIP_MALLOC_ERR As Short = &H214S '532: Failure of dma buffer(only in 16i execute application)
	Public Const CIP_CMD_ERR As Short = &H215S '533: Continuous interpolation of the program command is illegal
	Public Const CIP_STOP As Short = &H221S '545: Stop factor is error, Loss of Spee etc.
	Public Const CIP_USER_STOP As Short = &H222S '546: Stop factor is user stop (Nmc_IPStop function or the stop factor of Limit,ORG)
	Public Const CIP_DRIVE_ERR As Short = &H223S '547: Stop factor is drive error
	Public Const WM_CIP_END As Short = &H402S '1026: Termination message
	
	'********************************************************
	' Declare
	' Declaration statement of the function defined in the DLL
	'********************************************************
	Declare Function OpenMC8043P Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	Declare Function InpMC8043P Lib "MC8043P.DLL" (ByVal No As Integer, ByVal adr As Integer) As Integer
	Declare Sub OutpMC8043P Lib "MC8043P.DLL" (ByVal No As Integer, ByVal adr As Integer, ByVal Dat As Integer)
	Declare Function CloseMC8043P Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	Declare Function CloseAllMC8043P Lib "MC8043P.DLL" () As Integer
	' Constant
	Declare Sub Nmc_Reset Lib "MC8043P.DLL" (ByVal No As Integer)
	''' <summary>
	''' Axis takes an AXIS_ bit mask and cmd a CMD_ code; the Short constants widen to Integer
	''' without loss.
	''' </summary>
	Declare Sub Nmc_Command Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal cmd As Integer)
	Declare Sub Nmc_Command_IP Lib "MC8043P.DLL" (ByVal No As Integer, ByVal cmd As Integer)
	''' <summary>
	''' Registers 0 and 4 to 7 are written with no Axis argument; 1 to 3 take an axis mask, which
	''' Module1 passes as 15.
	''' </summary>
	Declare Sub Nmc_WriteReg0 Lib "MC8043P.DLL" (ByVal No As Integer, ByVal wdata As Integer)
	Declare Sub Nmc_WriteReg1 Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer)
	Declare Sub Nmc_WriteReg2 Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer)
	Declare Sub Nmc_WriteReg3 Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer)
	Declare Sub Nmc_WriteReg4 Lib "MC8043P.DLL" (ByVal No As Integer, ByVal wdata As Integer)
	Declare Sub Nmc_WriteReg5 Lib "MC8043P.DLL" (ByVal No As Integer, ByVal wdata As Integer)
	Declare Sub Nmc_WriteReg6 Lib "MC8043P.DLL" (ByVal No As Integer, ByVal wdata As Integer)
	Declare Sub Nmc_WriteReg7 Lib "MC8043P.DLL" (ByVal No As Integer, ByVal wdata As Integer)
	Declare Function Nmc_ReadReg0 Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	Declare Function Nmc_ReadReg1 Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer) As Integer
	Declare Function Nmc_ReadReg2 Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer) As Integer
	Declare Function Nmc_ReadReg4 Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	Declare Function Nmc_ReadReg5 Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	Declare Function Nmc_ReadReg6 Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	Declare Function Nmc_ReadReg7 Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	
	'**************************************************************
	' Basic in the composition
	'**************************************************************
	'* The composition in the axial and person-related settings  *
	'**************************************************************
	Declare Sub Nmc_Range Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer)
	Declare Sub Nmc_Jerk Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer)
	Declare Sub Nmc_Acc Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer)
	Declare Sub Nmc_Dec Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer)
	Declare Sub Nmc_StartSpd Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer)
	Declare Sub Nmc_Speed Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer)
	Declare Sub Nmc_Center Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer)
	Declare Sub Nmc_Lp Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer)
	Declare Sub Nmc_Ep Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer)
	Declare Sub Nmc_CompP Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer)
	Declare Sub Nmc_CompM Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer)
	Declare Sub Nmc_AccOfst Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer)
	Declare Sub Nmc_DJerk Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer)
	Declare Sub Nmc_HomeSpd Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Integer)
	''' <summary>
	''' Unlike its neighbours, wdata is an 8-byte Double; an Integer argument is widened to Double
	''' at the call.
	''' </summary>
	Declare Sub Nmc_Pulse_VB Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Double)
	Declare Sub Nmc_DecP_VB Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal wdata As Double)
	'Setting of expand-sync input
	Declare Sub Nmc_ExpMode Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal EM6_data As Integer, ByVal EM7_data As Integer)
	'Setting of sync-control
	Declare Sub Nmc_SyncMode Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal SM6_data As Integer, ByVal SM7_data As Integer)
	'**************************************************************
	'* The composition, to read relating to axial                *
	'**************************************************************
	Declare Function Nmc_ReadLp Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer) As Integer
	Declare Function Nmc_ReadEp Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer) As Integer
	Declare Function Nmc_ReadSpeed Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer) As Integer
	Declare Function Nmc_ReadAccDec Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer) As Integer
	Declare Function Nmc_ReadSyncBuff Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer) As Integer
	Declare Function Nmc_GetDriveStatus Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer) As Integer
	Declare Function Nmc_GetCNextStatus Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	Declare Function Nmc_GetBpSc Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	Declare Sub Nmc_WriteRegSetAxis Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal RegNumber As Integer, ByVal wdata As Integer)
	Declare Function Nmc_ReadRegSetAxis Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal RegNumber As Integer) As Integer
	Declare Sub Nmc_WriteData Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal cmd As Integer, ByVal wdata As Integer)
	Declare Sub Nmc_WriteData2 Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal cmd As Integer, _
                          ByVal WR6_data As Integer, ByVal WR7_data As Integer)
	Declare Function Nmc_ReadData Lib "MC8043P.DLL" (ByVal No As Integer, ByVal Axis As Integer, ByVal cmd As Integer) As Integer
	'**************************************************************
	'* Basic in the composition                                   *
	'**************************************************************
	Declare Function Nmc_2BPExec Lib "MC8043P.DLL" (ByVal No As Integer, ByRef Data2Bp As DATA_2BP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal ContinueFlg As Integer) As Integer
	Declare Function Nmc_3BPExec Lib "MC8043P.DLL" (ByVal No As Integer, ByRef Data3Bp As DATA_3BP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal ContinueFlg As Integer) As Integer
	''' <summary>
	''' The _BG forms add a window handle as the first argument; WM_BP_END and WM_CIP_END are the
	''' termination messages defined above.
	''' </summary>
	Declare Function Nmc_2BPExec_BG Lib "MC8043P.DLL" (ByVal User_hWnd As Integer, ByVal No As Integer, ByRef Data2Bp As DATA_2BP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal ContinueFlg As Integer) As Integer
	Declare Function Nmc_3BPExec_BG Lib "MC8043P.DLL" (ByVal User_hWnd As Integer, ByVal No As Integer, ByRef Data3Bp As DATA_3BP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal ContinueFlg As Integer) As Integer
	Declare Function Nmc_2CIPExec Lib "MC8043P.DLL" (ByVal No As Integer, ByRef Data2Cip As DATA_2CIP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal SpdChgFlg As Integer, ByVal ContinueFlg As Integer) As Integer
	Declare Function Nmc_3CIPExec Lib "MC8043P.DLL" (ByVal No As Integer, ByRef Data3Cip As DATA_3CIP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal SpdChgFlg As Integer, ByVal ContinueFlg As Integer) As Integer
	Declare Function Nmc_2CIPExec_BG Lib "MC8043P.DLL" (ByVal User_hWnd As Integer, ByVal No As Integer, ByRef Data2Cip As DATA_2CIP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal SpdChgFlg As Integer, ByVal ContinueFlg As Integer) As Integer
	Declare Function Nmc_3CIPExec_BG Lib "MC8043P.DLL" (ByVal User_hWnd As Integer, ByVal No As Integer, ByRef Data3Cip As DATA_3CIP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal SpdChgFlg As Integer, ByVal ContinueFlg As Integer) As Integer
	''' <summary>
	''' The BP_USER_STOP and CIP_USER_STOP comments name this function as a user stop, reported with
	''' those codes rather than a drive error.
	''' </summary>
	Declare Function Nmc_IPStop Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	
	''' <summary>
	''' The MC8041P functions are exported from the same MC8043P.DLL.
	''' </summary>
	Declare Function OpenMC8041P Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	Declare Function InpMC8041P Lib "MC8043P.DLL" (ByVal No As Integer, ByVal adr As Integer) As Integer
	Declare Sub OutpMC8041P Lib "MC8043P.DLL" (ByVal No As Integer, ByVal adr As Integer, ByVal Dat As Integer)
	Declare Function CloseMC8041P Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	Declare Sub CloseAllMC8041P Lib "MC8043P.DLL" ()
	
	Declare Function OpenCard Lib "MC8043P.DLL" (ByVal isr As Integer) As Integer
	Declare Function CloseCard Lib "MC8043P.DLL" () As Integer
	''' <summary>
	''' adr is a 16-bit Short, with a range of -32768 to 32767. Addresses &amp;H8000 and above must
	''' be written as Short literals such as &amp;H8000S, which VB reads as -32768. An Integer above
	''' 32767 overflows when converted.
	''' </summary>
	Declare Sub OutW Lib "MC8043P.DLL" (ByVal adr As Short, ByVal data As Integer)
	Declare Function InW Lib "MC8043P.DLL" (ByVal adr As Short) As Integer
	
	''' <summary>
	''' The _N forms name the board; OpenCard and CloseCard carry no board number.
	''' </summary>
	Declare Function OpenCard_N Lib "MC8043P.DLL" (ByVal No As Integer, ByVal isr As Integer) As Integer
	Declare Function CloseCard_N Lib "MC8043P.DLL" (ByVal No As Integer) As Integer
	Declare Function CloseCard_all Lib "MC8043P.DLL" () As Integer
	
	Declare Sub OutW_N Lib "MC8043P.DLL" (ByVal No As Integer, ByVal adr As Short, ByVal data As Integer)
	Declare Function InW_N Lib "MC8043P.DLL" (ByVal No As Integer, ByVal adr As Short) As Integer
	
End Module
End Namespace
