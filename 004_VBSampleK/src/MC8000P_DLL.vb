' Declares, for Visual Basic callers, the constants, record layouts and entry points of the native
' MC8000P.DLL motion-control library in one module, so the rest of the program reaches the boards
' only through these names. The numeric constants are register numbers, axis bit masks, chip
' command codes, set-data selectors, and status or message codes, and the Declare statements hand
' them straight to the DLL without checking. Calls name a board with No and, for chip-level work,
' a chip with IcNo and axes with a mask built from the AXIS_ bits; the _BG variants put a 32-bit
' window handle in front of these. The Sequential structures fix the byte layout the DLL reads
' from arrays or from a single ByRef record, so field order and types carry meaning.
Imports System.Runtime.InteropServices
''' <summary>
''' A Module makes every member shared and visible without qualification, so callers write Nmc_Open
''' or AXIS_X directly.
''' </summary>
Module MC8000P_DLL

    ' -------------------------------------------------------------------
    '   Module   : MC8000P.DNF  =  MC8000P.BAS   (VB&VC++)
    '   Motion Control (MCX)
    ' -------------------------------------------------------------------
    ' ------------------------------------------------------ 
    ' Registers
    ' ------------------------------------------------------ 

    ' -------------  Write Register  ----------------------

    Public Const MCX_WR0 As Integer = &H0
    ''' <summary>
    ''' Write register numbers run from 0 to 7. They overlap the read register numbers below, so the
    ''' register reached is decided by whether the number goes to a write call such as Nmc_WriteReg
    ''' or a read call such as Nmc_ReadReg, not by the number itself.
    ''' </summary>
    Public Const MCX_WR1 As Integer = &H1
    Public Const MCX_WR2 As Integer = &H2
    Public Const MCX_WR3 As Integer = &H3
    Public Const MCX_WR4 As Integer = &H4
    Public Const MCX_WR5 As Integer = &H5
    Public Const MCX_WR6 As Integer = &H6
    Public Const MCX_WR7 As Integer = &H7

    ' -------------  Read Register  -----------------------

    Public Const MCX_RR0 As Integer = &H0
    ''' <summary>
    ''' Read register numbers reuse 0 to 7. MCX_RR3 and MCX_WR3 are both 3, so using one name where
    ''' the other was meant still compiles and passes the same value.
    ''' </summary>
    Public Const MCX_RR1 As Integer = &H1
    Public Const MCX_RR2 As Integer = &H2
    Public Const MCX_RR3 As Integer = &H3
    Public Const MCX_RR4 As Integer = &H4
    Public Const MCX_RR5 As Integer = &H5
    Public Const MCX_RR6 As Integer = &H6
    Public Const MCX_RR7 As Integer = &H7

    ' ------------------------------------------------------ 
    '  Axis Constant :
    ' ------------------------------------------------------ 
    Public Const AXIS_ALL As Short = 15
    ''' <summary>
    ''' Each axis value is a single bit: X=1, Y=2, Z=4, U=8. Axes are combined with Or, so AXIS_X Or
    ''' AXIS_Z gives 5, and all four give 15, which is AXIS_ALL; AXIS_NONE is 0. These Short
    ''' constants widen implicitly to the Integer axis parameters of the Declares.
    ''' </summary>
    Public Const AXIS_X As Short = 1
    Public Const AXIS_Y As Short = 2
    Public Const AXIS_Z As Short = 4
    Public Const AXIS_U As Short = 8
    Public Const AXIS_NONE As Short = 0

    '   Board Constant

    Public Const ID_MC8043P As Short = -24414       ' MC8043P
    ''' <summary>
    ''' Board identifiers are signed 16-bit values, for comparison with the Short that
    ''' Nmc_GetBoardInfo writes into DeviceID. A negative value here is a 16-bit pattern with its
    ''' top bit set, so compare Short to Short rather than against an unsigned reading of the same
    ''' bits.
    ''' </summary>
    Public Const ID_MC8080P As Short = -24451       ' MC8080P
    Public Const ID_MC8082P As Short = -24368       ' MC8082P
    Public Const ID_MC8041P As Short = 8206         ' MC8041P
    Public Const ID_MC8541P As Short = -22520       ' MC8541P
    Public Const ID_MC8581P As Short = -22519       ' MC8581P

    ' ------------------------------------------------------
    '  Command definition MC8043P,MC8080P,MC8082P,MC8041P
    ' ------------------------------------------------------ 

    Public Const CMD_F_DRV_P As Short = &H20
    ''' <summary>
    ''' These are the drive command codes &amp;H20 to &amp;H27. The same values appear again under
    ''' MC8000P_ names below, so either set sends identical codes.
    ''' </summary>
    Public Const CMD_F_DRV_M As Short = &H21
    Public Const CMD_C_DRV_P As Short = &H22
    Public Const CMD_C_DRV_M As Short = &H23
    Public Const CMD_START_HOLD As Short = &H24
    Public Const CMD_START_FREE As Short = &H25
    ''' <summary>
    ''' This has the same value as CMD_START_FREE on the line above, so both names issue command
    ''' &amp;H25, and a Select Case on a received code cannot tell them apart.
    ''' </summary>
    Public Const CMD_STP_STS_CLR As Short = &H25
    Public Const CMD_STOP_DEC As Short = &H26
    Public Const CMD_STOP_SUDDEN As Short = &H27

    ' --- W : MC8000P --- 
    Public Const MC8000P_CMD_DRVFP As Short = &H20
    ''' <summary>
    ''' These are MC8000P_ aliases of the drive codes above, with the same values in the same order.
    ''' MC8000P_CMD_DFREE and MC8000P_CMD_STSCLR are both &amp;H25.
    ''' </summary>
    Public Const MC8000P_CMD_DRVFM As Short = &H21
    Public Const MC8000P_CMD_DRVVP As Short = &H22
    Public Const MC8000P_CMD_DRVVM As Short = &H23
    Public Const MC8000P_CMD_DHOLT As Short = &H24
    Public Const MC8000P_CMD_DFREE As Short = &H25
    Public Const MC8000P_CMD_STSCLR As Short = &H25
    Public Const MC8000P_CMD_DRVSBRK As Short = &H26
    Public Const MC8000P_CMD_DRVFBRK As Short = &H27

    ' --- W : MC8500P --- 
    Public Const MC8500P_CMD_DRVRL As Short = &H50
    ''' <summary>
    ''' MC8500P drive commands sit at &amp;H50 to &amp;H5A rather than &amp;H20 to &amp;H27, so no
    ''' MC8000P drive code has an MC8500P counterpart at the same number. Choose the set from the
    ''' board type reported by Nmc_GetBoardInfo.
    ''' </summary>
    Public Const MC8500P_CMD_DRVNR As Short = &H51
    Public Const MC8500P_CMD_DRVVP As Short = &H52
    Public Const MC8500P_CMD_DRVVM As Short = &H53
    Public Const MC8500P_CMD_DRVAB As Short = &H54
    Public Const MC8500P_CMD_DRVSBRK As Short = &H56
    Public Const MC8500P_CMD_DRVFBRK As Short = &H57
    Public Const MC8500P_CMD_DIRCP As Short = &H58
    Public Const MC8500P_CMD_DIRCM As Short = &H59
    Public Const MC8500P_CMD_HMSRC As Short = &H5A

    ' ------------------------------------------------------ 
    '  Command definition Common
    ' ------------------------------------------------------ 

    Public Const CMD_IP_2ST As Short = &H30
    ''' <summary>
    ''' These are the interpolation and change-point (BP) commands, &amp;H30 to &amp;H3D. Each value
    ''' is repeated one for one under an MC8000P_ name below.
    ''' </summary>
    Public Const CMD_IP_3ST As Short = &H31
    Public Const CMD_IP_CW As Short = &H32
    Public Const CMD_IP_CCW As Short = &H33
    Public Const CMD_IP_2BP As Short = &H34
    Public Const CMD_IP_3BP As Short = &H35
    Public Const CMD_BP_ENABLED As Short = &H36
    Public Const CMD_BP_DISABLED As Short = &H37
    Public Const CMD_BP_STACK As Short = &H38
    Public Const CMD_BP_CLR As Short = &H39
    Public Const CMD_IP_1STEP As Short = &H3A
    Public Const CMD_IP_DEC_VALID As Short = &H3B
    Public Const CMD_IP_DEC_INVALID As Short = &H3C
    Public Const CMD_IP_INTRPT_CLR As Short = &H3D

    ' --- W : MC8000P --- 

    Public Const MC8000P_CMD_2CIP As Short = &H30
    ''' <summary>
    ''' Each MC8000P_ name matches its CMD_IP_ or CMD_BP_ partner above; for example,
    ''' MC8000P_CMD_BPCLR and CMD_BP_CLR are both &amp;H39.
    ''' </summary>
    Public Const MC8000P_CMD_3CIP As Short = &H31
    Public Const MC8000P_CMD_CIPCW As Short = &H32
    Public Const MC8000P_CMD_CIPCCW As Short = &H33
    Public Const MC8000P_CMD_BPIP2 As Short = &H34
    Public Const MC8000P_CMD_BPIP3 As Short = &H35
    Public Const MC8000P_CMD_BPENABLED As Short = &H36
    Public Const MC8000P_CMD_BPDISABLED As Short = &H37
    Public Const MC8000P_CMD_BPSTACK As Short = &H38
    Public Const MC8000P_CMD_BPCLR As Short = &H39
    Public Const MC8000P_CMD_IP1STEP As Short = &H3A
    Public Const MC8000P_CMD_DECEN As Short = &H3B
    Public Const MC8000P_CMD_DECDIS As Short = &H3C
    Public Const MC8000P_CMD_CLRINTRPT As Short = &H3D

    ' --- W : MC8500P --- 

    Public Const MC8500P_CMD_1CIP As Short = &H60
    ''' <summary>
    ''' MC8500P interpolation commands move to &amp;H60 to &amp;H6F and add names for one-axis,
    ''' four-axis and helical (HL) operations. Here &amp;H62 and &amp;H65 are interpolation codes,
    ''' while the same numbers are CMD_HOME_EXEC and CMD_SYNC_ACTIVE in the common set, so a numeric
    ''' code means something only together with its chip family.
    ''' </summary>
    Public Const MC8500P_CMD_2CIP As Short = &H61
    Public Const MC8500P_CMD_3CIP As Short = &H62
    Public Const MC8500P_CMD_4CIP As Short = &H63
    Public Const MC8500P_CMD_CIPCW As Short = &H64
    Public Const MC8500P_CMD_CIPCCW As Short = &H65
    Public Const MC8500P_CMD_BPIP2 As Short = &H66
    Public Const MC8500P_CMD_BPIP3 As Short = &H67
    Public Const MC8500P_CMD_BPIP4 As Short = &H68
    Public Const MC8500P_CMD_HLCW As Short = &H69
    Public Const MC8500P_CMD_HLCCW As Short = &H6A
    Public Const MC8500P_CMD_HLPCW As Short = &H6B
    Public Const MC8500P_CMD_HLPCCW As Short = &H6C
    Public Const MC8500P_CMD_DECEN As Short = &H6D
    Public Const MC8500P_CMD_DECDIS As Short = &H6E
    Public Const MC8500P_CMD_CLRINTRPT As Short = &H6F
    ''' <summary>
    ''' This has the same value, &amp;H6F, as MC8500P_CMD_CLRINTRPT on the line above, so both names
    ''' send one identical code.
    ''' </summary>
    Public Const MC8500P_CMD_IPSTEP As Short = &H6F

    ' ----------------------------------------------------------- 
    '  Write Register Setdata Definision Common
    ' ----------------------------------------------------------- 

    Public Const MC8500P_CMD_WT_Jk As Short = &H0       ' W : Jerk 0
    ''' <summary>
    ''' These are the write set-data selectors &amp;H00 to &amp;H1B, one name per value.
    ''' MC8500P_CMD_WT_LP (&amp;H9) and MC8500P_CMD_WT_TX (&amp;H19) are separate codes even though
    ''' both carry the comment "Logical position".
    ''' </summary>
    Public Const MC8500P_CMD_WT_DJ As Short = &H1       ' W : Dec. Jerk(MC8100PU)
    Public Const MC8500P_CMD_WT_AC As Short = &H2       ' W : Acc
    Public Const MC8500P_CMD_WT_DC As Short = &H3       ' W : Dec
    Public Const MC8500P_CMD_WT_SV As Short = &H4       ' W : Start speed
    Public Const MC8500P_CMD_WT_DV As Short = &H5       ' W : Drive speed
    Public Const MC8500P_CMD_WT_TP As Short = &H6       ' W : Pulse #
    Public Const MC8500P_CMD_WT_DP As Short = &H7       ' W : Dec Point
    Public Const MC8500P_CMD_WT_CT As Short = &H8       ' W : Deviation counter
    Public Const MC8500P_CMD_WT_LP As Short = &H9       ' W : Logical position
    Public Const MC8500P_CMD_WT_RP As Short = &HA       ' W : Real position
    Public Const MC8500P_CMD_WT_SP As Short = &HB       ' W : Position over SP
    Public Const MC8500P_CMD_WT_SM As Short = &HC       ' W : Signal mask SM
    Public Const MC8500P_CMD_WT_AO As Short = &HD       ' W : Acc offset (MC8100PU)
    Public Const MC8500P_CMD_WT_LX As Short = &HE       ' W : Latch X
    Public Const MC8500P_CMD_WT_RX As Short = &HF       ' W : Ratio X
    ''' <summary>
    ''' The mode-register write selectors are consecutive, &amp;H10 to &amp;H13, so
    ''' MC8500P_CMD_WT_MR0 + n selects MRn for n from 0 to 3; for example, &amp;H10 + 2 = &amp;H12
    ''' is MR2.
    ''' </summary>
    Public Const MC8500P_CMD_WT_MR0 As Short = &H10       ' W : Mode R0
    Public Const MC8500P_CMD_WT_MR1 As Short = &H11       ' W : Mode R1
    Public Const MC8500P_CMD_WT_MR2 As Short = &H12       ' W : Mode R2
    Public Const MC8500P_CMD_WT_MR3 As Short = &H13       ' W : Mode R3
    Public Const MC8500P_CMD_WT_HV As Short = &H14       ' W : Speed till index
    Public Const MC8500P_CMD_WT_IV As Short = &H15       ' W : Return speed (MC8100PU)
    Public Const MC8500P_CMD_WT_TM As Short = &H16       ' W : Time
    Public Const MC8500P_CMD_WT_SP1 As Short = &H17       ' W : SP1
    Public Const MC8500P_CMD_WT_SP2 As Short = &H18       ' W : SP2
    Public Const MC8500P_CMD_WT_TX As Short = &H19       ' W : Logical position
    Public Const MC8500P_CMD_WT_HN As Short = &H1A       ' W : CHLN  H/L
    Public Const MC8500P_CMD_WT_HC As Short = &H1B       ' W : H/L  CHLN

    ' ----------------------------------------------------------- 
    '  Read Register Setdata Definision Common
    ' ----------------------------------------------------------- 

    Public Const MC8500P_CMD_RD_LP As Short = &H30       ' R: Logical position
    ''' <summary>
    ''' Read selectors start at &amp;H30, above every write selector (the highest is &amp;H1B), so
    ''' no value names both a read and a write in these two lists. The run is contiguous except for
    ''' &amp;H3C, which has no name between MC8500P_CMD_RD_HV and MC8500P_CMD_RD_WR1.
    ''' </summary>
    Public Const MC8500P_CMD_RD_RP As Short = &H31       ' R: Real position
    Public Const MC8500P_CMD_RD_CV As Short = &H32       ' R: Current velocity (MC8100PU)
    Public Const MC8500P_CMD_RD_CA As Short = &H33       ' R: Current acc. (MC8100PU)
    ''' <summary>
    ''' The MR0 to MR3 reads are &amp;H34 to &amp;H37, exactly &amp;H24 above their write selectors
    ''' &amp;H10 to &amp;H13; for MR2, &amp;H12 + &amp;H24 = &amp;H36.
    ''' </summary>
    Public Const MC8500P_CMD_RD_MR0 As Short = &H34       ' R: Mode R0
    Public Const MC8500P_CMD_RD_MR1 As Short = &H35       ' R: Mode R1
    Public Const MC8500P_CMD_RD_MR2 As Short = &H36       ' R: Mode R2
    Public Const MC8500P_CMD_RD_MR3 As Short = &H37       ' R: Mode R3
    Public Const MC8500P_CMD_RD_CT As Short = &H38       ' R: Deviation counter :DV
    Public Const MC8500P_CMD_RD_TX As Short = &H39       ' R: Physical position TX(MC8500P)
    Public Const MC8500P_CMD_RD_CH As Short = &H3A       ' R: CHLN Continuous interpolation
    Public Const MC8500P_CMD_RD_HV As Short = &H3B       ' R: Speed till index
    ''' <summary>
    ''' Reading back WR1 to WR3 uses the selector codes &amp;H3D to &amp;H3F. These are distinct
    ''' from the register numbers MCX_WR1 to MCX_WR3, which are 1 to 3.
    ''' </summary>
    Public Const MC8500P_CMD_RD_WR1 As Short = &H3D       ' R: R1 MC8500P
    Public Const MC8500P_CMD_RD_WR2 As Short = &H3E       ' R: R2 MC8500P
    Public Const MC8500P_CMD_RD_WR3 As Short = &H3F       ' R: R3 MC8500P
    Public Const MC8500P_CMD_RD_MRM As Short = &H40       ' R: MR Mode
    Public Const MC8500P_CMD_RD_P1M As Short = &H41       ' R: P1m Mode
    Public Const MC8500P_CMD_RD_P2M As Short = &H42       ' R: P2m Mode
    ''' <summary>
    ''' These read back the acceleration, start speed, drive speed and pulse count. The offsets from
    ''' the matching write selectors are not uniform: drive speed is &amp;H5 to write and &amp;H45
    ''' to read, while acceleration is &amp;H2 and &amp;H43.
    ''' </summary>
    Public Const MC8500P_CMD_RD_AC As Short = &H43       ' R: Acc
    Public Const MC8500P_CMD_RD_SV As Short = &H44       ' R: Start speed
    Public Const MC8500P_CMD_RD_DV As Short = &H45       ' R: Drive speed
    Public Const MC8500P_CMD_RD_TP As Short = &H46       ' R: Pulse #
    Public Const MC8500P_CMD_RD_SP1 As Short = &H47       ' R: SP1 set data
    Public Const MC8500P_CMD_RD_UI As Short = &H48       ' R: unit intval 

    ' ------------------------------------------------------ 
    ' ------------------------------------------------------
    '  Command definition Common
    ' ------------------------------------------------------ 

    Public Const CMD_HOME_EXEC As Short = &H62   ' Home
    ''' <summary>
    ''' These are home search (&amp;H62), deviation counter clear (&amp;H63) and sync activation
    ''' (&amp;H65); &amp;H64 has no name in this set. On the MC8500P, &amp;H62 and &amp;H65 are
    ''' interpolation codes, so these values name different operations there.
    ''' </summary>
    Public Const CMD_DEVCTR_CLR As Short = &H63   ' DEV CTR CLEAR
    Public Const CMD_SYNC_ACTIVE As Short = &H65   ' SYNC ACTIVE

    ''' <summary>
    ''' This is the no-operation code for this command set. The MC8500P no-op is MC8500P_CMD_NOP,
    ''' &amp;H1F.
    ''' </summary>
    Public Const CMD_NOP As Short = &HF

    ' --- W : MC8000P --- 
    Public Const MC8000P_CMD_HMSRC As Short = &H62
    ''' <summary>
    ''' These are MC8000P_ aliases of the three common codes above, with identical values.
    ''' </summary>
    Public Const MC8000P_CMD_DCC As Short = &H63     ' DEV CTR CLEAR (Devation Counter Clear R)
    Public Const MC8000P_CMD_SYNCACT As Short = &H65     ' SYNC ACTIVE (FSTR2)*

    Public Const MC8000P_CMD_NOP As Short = &HF

    ' --- W : MC8500P --- 
    Public Const MC8500P_CMD_VINC As Short = &H70      ' Velocity Increment
    ''' <summary>
    ''' The MC8500P miscellaneous commands start with velocity increment and decrement at &amp;H70
    ''' and &amp;H71. The block runs without gaps up to MC8500P_CMD_TXCLR at &amp;H7C.
    ''' </summary>
    Public Const MC8500P_CMD_VDEC As Short = &H71      ' Velocity Decrement
    Public Const MC8500P_CMD_DCC As Short = &H72      '  MC8500P R3 LPC Load Position Counter (only MC8500P)
    Public Const MC8500P_CMD_TMSTA As Short = &H73      '  Timer Start
    Public Const MC8500P_CMD_TMSTP As Short = &H74      '  Timer Stop
    Public Const MC8500P_CMD_SPSTA As Short = &H75      '  SPS Start (only MC8500P)
    Public Const MC8500P_CMD_SPSTP As Short = &H76      '  SPS Stop  (only MC8500P)

    ''' <summary>
    ''' Drive hold and free on the MC8500P are &amp;H77 and &amp;H78, not the &amp;H24 and &amp;H25
    ''' used by MC8000P_CMD_DHOLT and MC8000P_CMD_DFREE.
    ''' </summary>
    Public Const MC8500P_CMD_DHOLD As Short = &H77      '  Drive Hold
    Public Const MC8500P_CMD_DFREE As Short = &H78      '  Drive Free

    Public Const MC8500P_CMD_R2CLR As Short = &H79      '  R2 Clear 
    Public Const MC8500P_CMD_RR3P0 As Short = &H7A      '  R3 Read Page 0
    Public Const MC8500P_CMD_RR3P1 As Short = &H7B      '  R3 Read Page 1
    '2011/03/28
    Public Const MC8500P_CMD_TXCLR As Short = &H7C      ' TX Clear Command

    ''' <summary>
    ''' The MC8500P no-op is &amp;H1F, distinct from CMD_NOP at &amp;HF. MC8500P_CMD_RST, at
    ''' &amp;HFF, is listed as common to both families.
    ''' </summary>
    Public Const MC8500P_CMD_NOP As Short = &H1F

    'Common
    Public Const MC8500P_CMD_RST As Short = &HFF      ' Reset

    ' ------------------------------------------------------
    '  define value
    ' ------------------------------------------------------
    Public Const MCX_RDRR_ERR As Integer = (-1)
    ''' <summary>
    ''' All four error markers equal -1, so comparing a returned Integer against any one of them
    ''' tests the same value. They are declared Integer to match the Integer results of the read
    ''' Declares.
    ''' </summary>
    Public Const MCX_WTRR_ERR As Integer = (-1)
    Public Const MCX_RDDATA_ERR As Integer = (-1)
    Public Const MCX_RDSTATUS_ERR As Integer = (-1)

    ' ------------------------------------------------------
    '  Callback message definition
    ' ------------------------------------------------------
    Public Const WM_BP_END As Short = &H401
    ''' <summary>
    ''' These window message numbers, &amp;H401 to &amp;H403, lie just above the Windows WM_USER
    ''' base of &amp;H400. MLT_START and MLT_END below reuse &amp;H401 and &amp;H402, the same
    ''' values as WM_BP_END and WM_CIP_END, so message numbers and status codes cannot be told apart
    ''' if they are matched in one Select Case.
    ''' </summary>
    Public Const WM_CIP_END As Short = &H402
    Public Const WM_MLT_END As Short = &H403

    ' --- W : MC8000P --- 
    ' *BP = Change-points
    Public Const BP_START As Short = &H101
    ''' <summary>
    ''' Change-point status codes use the &amp;H1xx range: &amp;H101 and &amp;H102 are start and
    ''' end, the &amp;H11x row holds errors, and the &amp;H12x row holds stop reasons. The CIP, HL
    ''' and MLT groups use &amp;H2xx, &amp;H3xx and &amp;H4xx, so code &gt;&gt; 8 names the feature;
    ''' for example, &amp;H216 &gt;&gt; 8 = 2, which is CIP.
    ''' </summary>
    Public Const BP_END As Short = &H102
    Public Const BP_CNT_ERR As Short = &H111
    Public Const BP_ALREADY_EXEC As Short = &H112
    Public Const BP_THREAD_ERR As Short = &H113
    Public Const BP_MALLOC_ERR As Short = &H114   ' malloc or memset error
    ''' <summary>
    ''' The BP row has no &amp;H115, while the CIP row below uses &amp;H215 for CIP_CMD_ERR.
    ''' </summary>
    Public Const BP_PARAM_ERR As Short = &H116
    Public Const BP_NOT_OPEN_ERR As Short = &H117
    Public Const BP_OTHER_ERR As Short = &H118
    Public Const BP_FUNC_ERR As Short = &H119

    ' Stop Status
    Public Const BP_STOP As Short = &H121
    ''' <summary>
    ''' For BP and CIP codes, code And &amp;HF0 separates the rows: &amp;H121 And &amp;HF0 =
    ''' &amp;H20 marks a stop reason, &amp;H111 gives &amp;H10 for an error, and &amp;H101 gives 0
    ''' for start or end.
    ''' </summary>
    Public Const BP_USER_STOP As Short = &H122
    Public Const BP_DRIVE_ERR As Short = &H123
    Public Const BP_STOP_CERR As Short = &H124
    Public Const BP_GETSC_ERR As Short = &H125

    ' *CIP = Continuous-interpolation-profile
    Public Const CIP_START As Short = &H201
    ''' <summary>
    ''' The continuous-interpolation codes mirror the change-point codes one for one at +&amp;H100.
    ''' They add CIP_CMD_ERR at &amp;H215, which the change-point set lacks.
    ''' </summary>
    Public Const CIP_END As Short = &H202
    Public Const CIP_CNT_ERR As Short = &H211
    Public Const CIP_ALREADY_EXEC As Short = &H212
    Public Const CIP_THREAD_ERR As Short = &H213
    Public Const CIP_MALLOC_ERR As Short = &H214   ' malloc or memset error
    Public Const CIP_CMD_ERR As Short = &H215
    Public Const CIP_PARAM_ERR As Short = &H216
    Public Const CIP_NOT_OPEN_ERR As Short = &H217
    Public Const CIP_OTHER_ERR As Short = &H218
    Public Const CIP_FUNC_ERR As Short = &H219

    ' Stop Status
    Public Const CIP_STOP As Short = &H221
    ''' <summary>
    ''' The CIP stop reasons &amp;H221 to &amp;H225 match BP_STOP through BP_GETSC_ERR at
    ''' +&amp;H100.
    ''' </summary>
    Public Const CIP_USER_STOP As Short = &H222
    Public Const CIP_DRIVE_ERR As Short = &H223
    Public Const CIP_STOP_CERR As Short = &H224
    Public Const CIP_GETSC_ERR As Short = &H225

    ' *HL = Helical-interpolation
    Public Const HL_START As Short = &H301
    ''' <summary>
    ''' Helical status has only a start, a value-end and five error codes, with no stop-reason row.
    ''' Its errors number from &amp;H311 in a different order from the BP and CIP rows, so
    ''' HL_PARAM_ERR is &amp;H312, not &amp;H316.
    ''' </summary>
    Public Const HL_VALUE_END As Short = &H302
    Public Const HL_CNT_ERR As Short = &H311
    Public Const HL_PARAM_ERR As Short = &H312
    Public Const HL_NOT_OPEN_ERR As Short = &H313
    Public Const HL_FUNC_ERR As Short = &H314
    Public Const HL_OTHER_ERR As Short = &H315

    ' *MLT = Multi-profile
    Public Const MLT_START As Short = &H401
    ''' <summary>
    ''' Multi-profile errors run from &amp;H411 to &amp;H419, adding MLT_TRANSFER_ERR at &amp;H418,
    ''' and MLT_FUNC_ERR then sits at &amp;H420. Since these are hexadecimal, &amp;H419 is 1049 and
    ''' &amp;H420 is 1056, and &amp;H420 lands in the same &amp;H42x row as the stop reasons, so the
    ''' And &amp;HF0 row test used for BP and CIP does not separate MLT errors from stops.
    ''' </summary>
    Public Const MLT_END As Short = &H402
    Public Const MLT_CNT_ERR As Short = &H411
    Public Const MLT_ALREADY_EXEC As Short = &H412
    Public Const MLT_THREAD_ERR As Short = &H413
    Public Const MLT_MALLOC_ERR As Short = &H414   ' malloc or memset error
    Public Const MLT_CMD_ERR As Short = &H415
    Public Const MLT_PARAM_ERR As Short = &H416
    Public Const MLT_NOT_OPEN_ERR As Short = &H417
    Public Const MLT_TRANSFER_ERR As Short = &H418
    Public Const MLT_OTHER_ERR As Short = &H419
    Public Const MLT_FUNC_ERR As Short = &H420

    ' Stop Status
    Public Const MLT_STOP As Short = &H421
    ''' <summary>
    ''' The multi-profile stop reasons have no _STOP_CERR or _GETSC_ERR codes, unlike the BP and CIP
    ''' rows.
    ''' </summary>
    Public Const MLT_USER_STOP As Short = &H422
    Public Const MLT_DRIVE_ERR As Short = &H423

    ' ------------------------------------------------------ 
    '  Helical direction
    ' ------------------------------------------------------ 

    Public Const HL_DIR_CW As Short = (0)
    ''' <summary>
    ''' These are the values for DATA_HL.Direction: 0 is clockwise and 1 is counter-clockwise.
    ''' </summary>
    Public Const HL_DIR_CCW As Short = (1)

    ' ------------------------------------------------------
    '   Extended DLL Function Prototype definition
    ' ------------------------------------------------------ 
    Declare Function Nmc_Open Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IntrptFlg As Integer) As Integer
    ''' <summary>
    ''' Nmc_Open takes a board number and an interrupt flag and returns an Integer. Nmc_Close takes
    ''' one board number, and Nmc_CloseAll takes no argument. That board number is the No passed to
    ''' the other calls in this module, first in the argument list except in the _BG variants and
    ''' Nmc_IPGetMsgNo.
    ''' </summary>
    Declare Function Nmc_Close Lib "MC8000P.DLL" (ByVal No As Integer) As Integer

    Declare Function Nmc_CloseAll Lib "MC8000P.DLL" () As Integer
    ''' <summary>
    ''' DeviceID is ByRef, so the DLL writes the board type into the caller's Short. Compare it with
    ''' the ID_ constants to decide between the MC8000P and MC8500P command codes.
    ''' </summary>
    Declare Function Nmc_GetBoardInfo Lib "MC8000P.DLL" (ByVal No As Integer, ByRef DeviceID As Short) As Integer

    ' --------------------------------------------------------------
    '    I/O Access
    ' --------------------------------------------------------------

    Declare Function Nmc_InPort Lib "MC8000P.DLL" (ByVal No As Integer, ByVal adr As Integer) As Integer
    ''' <summary>
    ''' These give raw port access by address, bypassing the register and axis helpers. Nmc_OutPort
    ''' is a Sub, so this call returns nothing to report a failed write.
    ''' </summary>
    Declare Sub Nmc_OutPort Lib "MC8000P.DLL" (ByVal No As Integer, ByVal adr As Integer, ByVal Dat As Integer)

    ' --------------------------------------------------------------
    '    Extended Function Prototype definition
    ' --------------------------------------------------------------

    Declare Sub Nmc_WriteReg Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal RegNum As Integer, ByVal Dat As Integer)
    ''' <summary>
    ''' These give generic register access by number (MCX_WR0 to MCX_WR7 or MCX_RR0 to MCX_RR7) on
    ''' chip IcNo of board No. The numbered variants below build the register into the entry point
    ''' instead.
    ''' </summary>
    Declare Function Nmc_ReadReg Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal RegNum As Integer) As Integer

    ''' <summary>
    ''' Nmc_Reset takes no axis, and Nmc_Command addresses the axes in its bit mask. Nmc_Command_IP
    ''' has no axis parameter, so no axes are chosen in that call.
    ''' </summary>
    Declare Sub Nmc_Reset Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer)
    Declare Sub Nmc_Command Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal cmd As Integer)
    Declare Sub Nmc_Command_IP Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal cmd As Integer)

    ''' <summary>
    ''' Among the numbered register writes, WR1, WR2 and WR3 take an axis mask, while WR0 and WR4 to
    ''' WR7 take only the chip number.
    ''' </summary>
    Declare Sub Nmc_WriteReg0 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_WriteReg1 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_WriteReg2 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_WriteReg3 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_WriteReg4 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_WriteReg5 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_WriteReg6 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_WriteReg7 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal wdata As Integer)

    ''' <summary>
    ''' Among the numbered register reads, RR0 and RR4 to RR7 take no axis, while RR1, RR2 and RR3
    ''' take an axis mask.
    ''' </summary>
    Declare Function Nmc_ReadReg0 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer) As Integer
    Declare Function Nmc_ReadReg2 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer
    Declare Function Nmc_ReadReg4 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer) As Integer
    Declare Function Nmc_ReadReg5 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer) As Integer
    Declare Function Nmc_ReadReg6 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer) As Integer
    Declare Function Nmc_ReadReg7 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer) As Integer

    Declare Function Nmc_ReadReg1 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer
    ''' <summary>
    ''' Nmc_ReadReg3P extends Nmc_ReadReg3 with a Page argument. MC8500P_CMD_RR3P0 and
    ''' MC8500P_CMD_RR3P1 name R3 read pages 0 and 1.
    ''' </summary>
    Declare Function Nmc_ReadReg3P Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal Page As Integer) As Integer
    Declare Function Nmc_ReadReg3 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer

    '   Register Setdata I/F 
    Declare Sub Nmc_Jerk Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    ''' <summary>
    ''' Each per-axis parameter setter has the same shape: board, chip, axis mask and one value. All
    ''' of them are Subs, so none reports an outcome.
    ''' </summary>
    Declare Sub Nmc_DJerk Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_Acc Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_Dec Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_StartSpd Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_Speed Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    ''' <summary>
    ''' Nmc_Pulse_VB and Nmc_DecP_VB take their value as an 8-byte Double, unlike the Integer
    ''' setters around them. An Integer argument widens to Double implicitly at the call.
    ''' </summary>
    Declare Sub Nmc_Pulse_VB Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Double)
    Declare Sub Nmc_DecP_VB Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Double)
    Declare Sub Nmc_Center Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_Lp Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_Ep Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_CompP Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_CompM Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_AccOfst Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_HomeSpd Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_Range Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_LpMax Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_RpMax Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    ''' <summary>
    ''' The MR0 to MR3 setters follow the mode-register naming used by MC8500P_CMD_WT_MR0 to
    ''' MC8500P_CMD_WT_MR3.
    ''' </summary>
    Declare Sub Nmc_MR0 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_MR1 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_MR2 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_MR3 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)

    Declare Sub Nmc_SpeedInc Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_Timer Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal wdata As Integer)

    ''' <summary>
    ''' These three setters take no axis argument, only the board, the chip and one Integer.
    ''' </summary>
    Declare Sub Nmc_TPMax Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_HLNumber Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal wdata As Integer)
    Declare Sub Nmc_HLValue Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal wdata As Integer)

    '    Mode Setting
    Declare Sub Nmc_ExpMode Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal EM6_data As Integer, ByVal EM7_data As Integer)
    ''' <summary>
    ''' Nmc_ExpMode and Nmc_SyncMode pass two data words. The other mode setters here pass a single
    ''' value in a parameter named for WR6.
    ''' </summary>
    Declare Sub Nmc_SyncMode Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal SM6_data As Integer, ByVal SM7_data As Integer)
    Declare Sub Nmc_HomeMode Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal WR6_data As Integer)
    Declare Sub Nmc_MRmMode Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal WR6_data As Integer)
    Declare Sub Nmc_PIO1Mode Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal WR6_data As Integer)
    Declare Sub Nmc_PIO2Mode Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal WR6_data As Integer)
    Declare Sub Nmc_HMSrch1Mode Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal WR6_data As Integer)
    Declare Sub Nmc_HMSrch2Mode Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal WR6_data As Integer)
    Declare Sub Nmc_FilterMode Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal WR6_data As Integer)

    ''' <summary>
    ''' The four sync mode setters, Sync0 to Sync3, each pass one Integer per axis mask.
    ''' </summary>
    Declare Sub Nmc_Sync0Mode Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal WR6_data As Integer)
    Declare Sub Nmc_Sync1Mode Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal WR6_data As Integer)
    Declare Sub Nmc_Sync2Mode Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal WR6_data As Integer)
    Declare Sub Nmc_Sync3Mode Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal WR6_data As Integer)

    ''' <summary>
    ''' The interpolation mode is set per chip, with no axis argument.
    ''' </summary>
    Declare Sub Nmc_IPMode Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal wdata As Integer)

    '    Register Read I/F
    Declare Function Nmc_ReadLp Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer
    ''' <summary>
    ''' The read helpers return their value as the function's Integer result, not through a ByRef
    ''' argument, so a call can be used directly in an expression.
    ''' </summary>
    Declare Function Nmc_ReadEp Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer
    Declare Function Nmc_ReadSpeed Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer
    Declare Function Nmc_ReadAccDec Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer
    Declare Function Nmc_ReadSyncBuff Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer

    Declare Function Nmc_ReadMR0 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer
    Declare Function Nmc_ReadMR1 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer
    Declare Function Nmc_ReadMR2 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer
    Declare Function Nmc_ReadMR3 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer
    Declare Function Nmc_ReadCT Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer
    ''' <summary>
    ''' Nmc_ReadTX, Nmc_ReadCHLN and Nmc_ReadHLV take no axis argument, unlike the reads around
    ''' them.
    ''' </summary>
    Declare Function Nmc_ReadTX Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer) As Integer
    Declare Function Nmc_ReadCHLN Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer) As Integer
    Declare Function Nmc_ReadHLV Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer) As Integer

    Declare Function Nmc_ReadWR1 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer
    Declare Function Nmc_ReadWR2 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer
    Declare Function Nmc_ReadWR3 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer

    ''' <summary>
    ''' These per-axis read-backs follow the MC8500P_CMD_RD_ selector names MRM, P1M, P2M, AC, SV,
    ''' DV and TP.
    ''' </summary>
    Declare Function Nmc_ReadMRM Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer
    Declare Function Nmc_ReadP1M Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer
    Declare Function Nmc_ReadP2M Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer
    Declare Function Nmc_ReadAc Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer
    Declare Function Nmc_ReadStartSpd Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer
    Declare Function Nmc_ReadSetSpeed Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer
    Declare Function Nmc_ReadPulse Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer

    '  Status & Stop Code Read
    Declare Function Nmc_GetDriveStatus Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer) As Integer
    ''' <summary>
    ''' Nmc_GetDriveStatus takes an axis mask, while Nmc_GetCNextStatus, Nmc_GetBpSc and Nmc_GetSc
    ''' take only the board and chip.
    ''' </summary>
    Declare Function Nmc_GetCNextStatus Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer) As Integer
    Declare Function Nmc_GetBpSc Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer) As Integer
    Declare Function Nmc_GetSc Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer) As Integer

    '    Extend Function
    ' ---------------------------------------------------------------- 
    '   W/R 
    Declare Sub Nmc_WriteRegSetAxis Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal RegNumber As Integer, ByVal wdata As Integer)
    ''' <summary>
    ''' This register access passes the axis separately from the register number, unlike
    ''' Nmc_WriteReg and Nmc_ReadReg, which have no axis parameter.
    ''' </summary>
    Declare Function Nmc_ReadRegSetAxis Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal RegNumber As Integer) As Integer

    '   Data Write/Read 
    Declare Sub Nmc_WriteData Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal cmd As Integer, ByVal wdata As Integer)
    ''' <summary>
    ''' Data access is done by command code. Nmc_WriteData sends one Integer with cmd, and
    ''' Nmc_WriteData2 passes two words named for WR6 and WR7.
    ''' </summary>
    Declare Function Nmc_ReadData Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal cmd As Integer) As Integer
    Declare Sub Nmc_WriteData2 Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal axis As Integer, ByVal cmd As Integer, ByVal WR6_data As Integer, ByVal WR7_data As Integer)

    ' --------------------------------------------------------------
    ' MC8000P
    '2BPExec, 3BPExec, 2CIPExec, 3CIPExec function
    '   change-points/continuous-interpolation-profile parameter
    ' --------------------------------------------------------------
    <StructLayout(LayoutKind.Sequential, Pack:=8)>
    Structure DATA_2BP
        ''' <summary>
        ''' This record holds four Shorts, 8 bytes per element with no padding, because Pack:=8
        ''' never raises the 2-byte alignment of a Short.
        ''' </summary>
        Dim Bp1p As Short
        Dim Bp1m As Short
        Dim Bp2p As Short
        Dim Bp2m As Short
    End Structure
    ''' <summary>
    ''' This record holds six Shorts, so each element is 12 bytes. The DLL steps through the array
    ''' in 12-byte strides, so adding or reordering fields changes what it reads.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, Pack:=8)>
    Structure DATA_3BP
        Dim Bp1p As Short
        Dim Bp1m As Short
        Dim Bp2p As Short
        Dim Bp2m As Short
        Dim Bp3p As Short
        Dim Bp3m As Short
    End Structure

    ''' <summary>
    ''' The fields are laid out with Cmd at offset 0, Speed at 2, then EndP1 at 4 up to Center2 at
    ''' 16, 20 bytes per element with no padding. Speed is 16-bit here but 32-bit in
    ''' DATA_2CIP_MC8500P, so the two records are not interchangeable.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, Pack:=8)>
    Structure DATA_2CIP
        Dim Cmd As Short
        Dim Speed As Short
        Dim EndP1 As Integer
        Dim EndP2 As Integer
        Dim Center1 As Integer
        Dim Center2 As Integer
    End Structure
    ''' <summary>
    ''' Three Integers and a Short make 14 bytes of data, rounded up to 16 by the 4-byte alignment
    ''' of the structure. Each array element therefore starts 16 bytes after the previous one.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, Pack:=8)>
    Structure DATA_3CIP
        Dim EndP1 As Integer
        Dim EndP2 As Integer
        Dim EndP3 As Integer
        Dim Speed As Short
    End Structure

    ' --------------------------------------------------------------
    ' MC8000P
    '2BPExec_BG, 3BPExec_BG, 2CIPExec_BG, 3CIPExec_BG function
    ' --------------------------------------------------------------
    Declare Function Nmc_2BPExec Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal pData2Bp() As DATA_2BP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal ContinueFlg As Integer) As Integer
    ''' <summary>
    ''' The array is marshalled as a pointer to element 0, and its length does not reach the DLL, so
    ''' DataCnt alone states the count; keep DataCnt no larger than the array length.
    ''' </summary>
    Declare Function Nmc_3BPExec Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal pData3Bp() As DATA_3BP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal ContinueFlg As Integer) As Integer

    ''' <summary>
    ''' The _BG variants take the window handle first as a 32-bit Integer, so a form's Handle, an
    ''' IntPtr, is converted with ToInt32 before the call.
    ''' </summary>
    Declare Function Nmc_2BPExec_BG Lib "MC8000P.DLL" (ByVal User_hWnd As Integer, ByVal No As Integer, ByVal IcNo As Integer, ByVal pData2Bp() As DATA_2BP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal ContinueFlg As Integer) As Integer
    Declare Function Nmc_3BPExec_BG Lib "MC8000P.DLL" (ByVal User_hWnd As Integer, ByVal No As Integer, ByVal IcNo As Integer, ByVal pData3Bp() As DATA_3BP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal ContinueFlg As Integer) As Integer

    ''' <summary>
    ''' The MC8000P continuous-interpolation calls pass SpdChgFlg and ContinueFlg as Integers. The
    ''' element type, DATA_2CIP or DATA_3CIP, fixes the stride of the array.
    ''' </summary>
    Declare Function Nmc_2CIPExec Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal pData2Cip() As DATA_2CIP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal SpdChgFlg As Integer, ByVal ContinueFlg As Integer) As Integer
    Declare Function Nmc_3CIPExec Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal pData3Cip() As DATA_3CIP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal SpdChgFlg As Integer, ByVal ContinueFlg As Integer) As Integer

    ''' <summary>
    ''' These are the background forms of the two CIP calls above, with the window handle added at
    ''' the front.
    ''' </summary>
    Declare Function Nmc_2CIPExec_BG Lib "MC8000P.DLL" (ByVal User_hWnd As Integer, ByVal No As Integer, ByVal IcNo As Integer, ByVal pData2Cip() As DATA_2CIP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal SpdChgFlg As Integer, ByVal ContinueFlg As Integer) As Integer
    Declare Function Nmc_3CIPExec_BG Lib "MC8000P.DLL" (ByVal User_hWnd As Integer, ByVal No As Integer, ByVal IcNo As Integer, ByVal pData3Cip() As DATA_3CIP, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal SpdChgFlg As Integer, ByVal ContinueFlg As Integer) As Integer

    ' --------------------------------------------------------------
    ' MC8500P
    '4BPExec function
    '   change-points parameter
    ' --------------------------------------------------------------
    <StructLayout(LayoutKind.Sequential, Pack:=8)>
    Structure DATA_4BP
        ''' <summary>
        ''' This record holds eight Shorts, 16 bytes per element. Only the MC8500P 4BP calls use it,
        ''' while the MC8500P 2BP and 3BP calls reuse DATA_2BP and DATA_3BP.
        ''' </summary>
        Dim Bp1p As Short
        Dim Bp1m As Short
        Dim Bp2p As Short
        Dim Bp2m As Short
        Dim Bp3p As Short
        Dim Bp3m As Short
        Dim Bp4p As Short
        Dim Bp4m As Short
    End Structure

    '2CIPExec, 3CIPExec, 4CIPExec function
    '   continuous-interpolation-profile parameter
    <StructLayout(LayoutKind.Sequential, Pack:=8)>
    Structure DATA_2CIP_MC8500P
        ''' <summary>
        ''' Command is a Short but Speed is an Integer, so sequential layout inserts 2 padding bytes
        ''' after Command. That puts Speed at offset 4, EndP1 at 8 and Center2 at 20, for 24 bytes
        ''' per element, four more than DATA_2CIP.
        ''' </summary>
        Dim Command As Short
        Dim Speed As Integer
        Dim EndP1 As Integer
        Dim EndP2 As Integer
        Dim Center1 As Integer
        Dim Center2 As Integer
    End Structure
    ''' <summary>
    ''' Three end points and a 32-bit Speed take 16 bytes with no padding. Speed sits at offset 12
    ''' as in DATA_3CIP, but it is 4 bytes here instead of 2.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, Pack:=8)>
    Structure DATA_3CIP_MC8500P
        Dim EndP1 As Integer
        Dim EndP2 As Integer
        Dim EndP3 As Integer
        Dim Speed As Integer
    End Structure

    ''' <summary>
    ''' Four end points and a Speed take 20 bytes per element, the same layout as DATA_MLT_MAIN.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, Pack:=8)>
    Structure DATA_4CIP_MC8500P
        Dim EndP1 As Integer
        Dim EndP2 As Integer
        Dim EndP3 As Integer
        Dim EndP4 As Integer
        Dim Speed As Integer
    End Structure

    ''' <summary>
    ''' The MC8500P change-point calls omit ContinueFlg and reuse the MC8000P record types for two
    ''' and three axes.
    ''' </summary>
    Declare Function Nmc_2BPExecMC8500P Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal pData2Bp() As DATA_2BP, ByVal DataCnt As Integer, ByVal IpAxis As Integer) As Integer
    Declare Function Nmc_3BPExecMC8500P Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal pData3Bp() As DATA_3BP, ByVal DataCnt As Integer, ByVal IpAxis As Integer) As Integer

    '4BPExec function
    '   change-points parameter
    Declare Function Nmc_4BPExecMC8500P Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal pData4Bp() As DATA_4BP, ByVal DataCnt As Integer, ByVal IpAxis As Integer) As Integer

    Declare Function Nmc_2BPExecMC8500P_BG Lib "MC8000P.DLL" (ByVal User_hWnd As Integer, ByVal No As Integer, ByVal IcNo As Integer, ByVal pData2Bp() As DATA_2BP, ByVal DataCnt As Integer, ByVal IpAxis As Integer) As Integer
    Declare Function Nmc_3BPExecMC8500P_BG Lib "MC8000P.DLL" (ByVal User_hWnd As Integer, ByVal No As Integer, ByVal IcNo As Integer, ByVal pData3Bp() As DATA_3BP, ByVal DataCnt As Integer, ByVal IpAxis As Integer) As Integer

    Declare Function Nmc_4BPExecMC8500P_BG Lib "MC8000P.DLL" (ByVal User_hWnd As Integer, ByVal No As Integer, ByVal IcNo As Integer, ByVal pData4Bp() As DATA_4BP, ByVal DataCnt As Integer, ByVal IpAxis As Integer) As Integer

    ''' <summary>
    ''' The MC8500P CIP calls keep SpdChgFlg but omit ContinueFlg. Each is typed to an _MC8500P
    ''' record, so the compiler rejects an MC8000P DATA_2CIP array here.
    ''' </summary>
    Declare Function Nmc_2CIPExecMC8500P Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal pData2Cip() As DATA_2CIP_MC8500P, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal SpdChgFlg As Integer) As Integer
    Declare Function Nmc_3CIPExecMC8500P Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal pData3Cip() As DATA_3CIP_MC8500P, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal SpdChgFlg As Integer) As Integer

    '4CIPExec function
    '   continuous-interpolation-profile parameter
    Declare Function Nmc_4CIPExecMC8500P Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByVal pData4Cip() As DATA_4CIP_MC8500P, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal SpdChgFlg As Integer) As Integer

    ''' <summary>
    ''' These are the background MC8500P CIP variants, with the window handle first as in the other
    ''' _BG calls.
    ''' </summary>
    Declare Function Nmc_2CIPExecMC8500P_BG Lib "MC8000P.DLL" (ByVal User_hWnd As Integer, ByVal No As Integer, ByVal IcNo As Integer, ByVal pData2Cip() As DATA_2CIP_MC8500P, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal SpdChgFlg As Integer) As Integer
    Declare Function Nmc_3CIPExecMC8500P_BG Lib "MC8000P.DLL" (ByVal User_hWnd As Integer, ByVal No As Integer, ByVal IcNo As Integer, ByVal pData3Cip() As DATA_3CIP_MC8500P, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal SpdChgFlg As Integer) As Integer

    Declare Function Nmc_4CIPExecMC8500P_BG Lib "MC8000P.DLL" (ByVal User_hWnd As Integer, ByVal No As Integer, ByVal IcNo As Integer, ByVal pData4Cip() As DATA_4CIP_MC8500P, ByVal DataCnt As Integer, ByVal IpAxis As Integer, ByVal SpdChgFlg As Integer) As Integer

    ' --------------------------------------------------------------
    '   MC8000P MC8500P
    '   Multi-profile parameter
    ' --------------------------------------------------------------
    <StructLayout(LayoutKind.Sequential, Pack:=8)>
    Structure DATA_MLT_MAIN
        ''' <summary>
        ''' Each main element carries four end points and a Speed, 20 bytes. DATA_MLT_SUB has the
        ''' end points only, 16 bytes, so the two arrays have different strides even though they
        ''' pair up element by element.
        ''' </summary>
        Dim EndP1 As Integer
        Dim EndP2 As Integer
        Dim EndP3 As Integer
        Dim EndP4 As Integer
        Dim Speed As Integer
    End Structure
    <StructLayout(LayoutKind.Sequential, Pack:=8)>
    Structure DATA_MLT_SUB
        Dim EndP1 As Integer
        Dim EndP2 As Integer
        Dim EndP3 As Integer
        Dim EndP4 As Integer
    End Structure

    ' --------------------------------------------------------------
    '   MC8000P MC8500P
    '   Multi-profile Execute function
    ' --------------------------------------------------------------
    Declare Function Nmc_MLTExec Lib "MC8000P.DLL" (ByVal No As Integer, ByVal MainIcNo As Integer, ByVal pDataMain() As DATA_MLT_MAIN, ByVal pDataSub() As DATA_MLT_SUB, ByVal DataCnt As Integer, ByVal MainIpAxis As Integer, ByVal SubIpAxis As Integer, ByVal SpdChgFlg As Integer, ByVal ContinueFlg As Integer) As Integer

    ''' <summary>
    ''' Nmc_MLTExec and its _BG form take one DataCnt for both the main and the sub array, and
    ''' neither array's length reaches the DLL, so both arrays need at least DataCnt elements.
    ''' MainIcNo names the main chip; no separate sub chip number is passed.
    ''' </summary>
    Declare Function Nmc_MLTExec_BG Lib "MC8000P.DLL" (ByVal User_hWnd As Integer, ByVal No As Integer, ByVal MainIcNo As Integer, ByVal pDataMain() As DATA_MLT_MAIN, ByVal pDataSub() As DATA_MLT_SUB, ByVal DataCnt As Integer, ByVal MainIpAxis As Integer, ByVal SubIpAxis As Integer, ByVal SpdChgFlg As Integer, ByVal ContinueFlg As Integer) As Integer

    ' --------------------------------------------------------------
    '   MC8000P MC8500P
    '   Helical-interpolation parameter
    ' --------------------------------------------------------------
    <StructLayout(LayoutKind.Sequential, Pack:=8)>
    Structure DATA_HL
        ''' <summary>
        ''' The marshalled layout places Direction at 0 followed by 2 padding bytes, Speed at 4,
        ''' CenterX through MoveU at 8 to 28, HlNum at 32 followed by 2 padding bytes, HlValue at
        ''' 36, and IpMode from 40. Direction takes HL_DIR_CW (0) or HL_DIR_CCW (1).
        ''' </summary>
        Dim Direction As UShort         ' Helical Cw/CCW
        Dim Speed As Integer            ' Speed
        Dim CenterX As Integer
        Dim CenterY As Integer
        Dim EndPX As Integer
        Dim EndPY As Integer
        Dim MoveZ As Integer
        Dim MoveU As Integer
        Dim HlNum As UShort             ' Helical Number
        Dim HlValue As Integer          ' Helical value
        ''' <summary>
        ''' IpMode is laid out inline after HlValue rather than as a pointer. Its Boolean fields
        ''' make DATA_HL non-blittable, so the marshaller builds the native record at the call.
        ''' </summary>
        Dim IpMode As DATA_IPMODE        ' IP Mode
    End Structure

    ''' <summary>
    ''' Boolean fields marshal by default as 4-byte Win32 BOOL values, with True written as 1 and
    ''' False as 0. That makes the native record Cxiv at 0, Lmdf at 4 and Vcnst at 8, plus 2 padding
    ''' bytes, for 12 bytes in all.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, Pack:=8)>
    Structure DATA_IPMODE
        Dim Cxiv As Boolean
        Dim Lmdf As Boolean
        Dim Vcnst As UShort
    End Structure

    ' --------------------------------------------------------------
    '   MC8000P MC8500P
    '   Helical-interpolation Execute function
    ' --------------------------------------------------------------
    Declare Function Nmc_HLValueExec Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByRef pDataHl As DATA_HL) As Integer
    ''' <summary>
    ''' Both helical calls take one DATA_HL ByRef, so the DLL receives the address of a single
    ''' record rather than an array.
    ''' </summary>
    Declare Function Nmc_HLExec Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer, ByRef pDataHl As DATA_HL) As Integer

    ' --------------------------------------------------------------
    Declare Function Nmc_IPStop Lib "MC8000P.DLL" (ByVal No As Integer, ByVal IcNo As Integer) As Integer

    ''' <summary>
    ''' Nmc_IPStop takes only a board and a chip. Nmc_IPGetMsgNo takes the wParam of a received
    ''' message and returns a board and chip number through its two ByRef arguments, in the form the
    ''' No and IcNo parameters of the other calls use.
    ''' </summary>
    Declare Sub Nmc_IPGetMsgNo Lib "MC8000P.DLL" (ByVal wParam As Integer, ByRef No As Integer, ByRef IcNo As Integer)

    'M/C I/F
    Structure DUMMY_STR
        Dim Dummy As Integer
    End Structure

End Module
