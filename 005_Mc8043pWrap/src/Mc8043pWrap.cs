/*
 * Declares the managed side of a native motion-board library: every method on MC8043P is a static
 * extern bound by P/Invoke to an export of MC8043P.dll, so a call passes its arguments straight to
 * native code with no managed logic in between. The enums and structs after the class supply the
 * argument and return types. Most calls take the board index No first, then an AXIS bit mask, a
 * CMD code or a register enum, then data words. The same DLL also exports a second set of MC8041P
 * and card-level functions, declared further down, with their own register enum. The only shared
 * managed state is the static callback array.
 */
using System;
using System.Runtime.InteropServices;

namespace Mc8043pWrap
{
	/// <summary>
	/// Holds no instance members and nothing to construct; it is used only through its static
	/// externs and the static callback array.
	/// </summary>
	public class MC8043P
	{
		/// <summary>
		/// Each import names its EntryPoint explicitly, so a managed method can be renamed without
		/// breaking the binding to the export. A bool return is marshaled by default as a 4-byte
		/// Win32 BOOL.
		/// </summary>
		[DllImport("MC8043P.dll", EntryPoint = "OpenMC8043P")]
		public static extern bool OpenMC8043P(Int32 No);
		[DllImport("MC8043P.dll", EntryPoint = "InpMC8043P")]
		public static extern Int32 InpMC8043P(Int32 No, REG_MCX314 reg);
		[DllImport("MC8043P.dll", EntryPoint = "OutpMC8043P")]
		public static extern void OutpMC8043P(Int32 No, REG_MCX314 reg, Int32 data);
		[DllImport("MC8043P.dll", EntryPoint = "SetEventMC8043P")]
		public static extern bool SetEventMC8043P(Int32 No, UserThread Callback);
		[DllImport("MC8043P.dll", EntryPoint = "ResetEventMC8043P")]
		public static extern bool ResetEventMC8043P(Int32 No);
		[DllImport("MC8043P.dll", EntryPoint = "CloseMC8043P")]
		public static extern bool CloseMC8043P(Int32 No);
		[DllImport("MC8043P.dll", EntryPoint = "CloseAllMC8043P")]
		public static extern bool CloseAllMC8043P();
		[DllImport("MC8043P.dll", EntryPoint = "ReadEventMC8043P")]
		public static extern unsafe bool ReadEventMC8043P(Int32 No,Int32 *Rr3X, Int32 *Rr3Y, Int32 *Rr3Z, Int32 *Rr3U);
		[DllImport("MC8043P.dll", EntryPoint = "CheckEventMC8043P")]
		public static extern unsafe bool CheckEventMC8043P(Int32 No,Int32 *Rr3X, Int32 *Rr3Y, Int32 *Rr3Z, Int32 *Rr3U);

		[DllImport("MC8043P.dll", EntryPoint = "Nmc_Reset")]
		public static extern void Nmc_Reset(Int32 No);

		[DllImport("MC8043P.dll", EntryPoint = "Nmc_Command")]
		public static extern void Nmc_Command(Int32 No,AXIS axis, CMD cmd);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_Command_IP")]
		public static extern void Nmc_Command_IP(Int32 No, CMD cmd);

		[DllImport("MC8043P.dll", EntryPoint = "Nmc_WriteReg0")]
		public static extern void Nmc_WriteReg0(Int32 No, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_WriteReg1")]
		public static extern void Nmc_WriteReg1(Int32 No, AXIS axis, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_WriteReg2")]
		public static extern void Nmc_WriteReg2(Int32 No, AXIS axis, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_WriteReg3")]
		public static extern void Nmc_WriteReg3(Int32 No, AXIS axis, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_WriteReg4")]
		public static extern void Nmc_WriteReg4(Int32 No, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_WriteReg5")]
		public static extern void Nmc_WriteReg5(Int32 No, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_WriteReg6")]
		public static extern void Nmc_WriteReg6(Int32 No, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_WriteReg7")]
		public static extern void Nmc_WriteReg7(Int32 No, Int32 wdata);

		[DllImport("MC8043P.dll", EntryPoint = "Nmc_ReadReg0")]
		public static extern Int32 Nmc_ReadReg0(Int32 No);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_ReadReg1")]
		public static extern Int32 Nmc_ReadReg1(Int32 No,AXIS axis);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_ReadReg2")]
		public static extern Int32 Nmc_ReadReg2(Int32 No,AXIS axis);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_ReadReg4")]
		public static extern Int32 Nmc_ReadReg4(Int32 No);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_ReadReg5")]
		public static extern Int32 Nmc_ReadReg5(Int32 No);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_ReadReg6")]
		public static extern Int32 Nmc_ReadReg6(Int32 No);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_ReadReg7")]
		public static extern Int32 Nmc_ReadReg7(Int32 No);

		[DllImport("MC8043P.dll", EntryPoint = "Nmc_Range")]
		public static extern void Nmc_Range(Int32 No, AXIS axis, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_Jerk")]
		public static extern void Nmc_Jerk(Int32 No, AXIS axis, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_Acc")]
		public static extern void Nmc_Acc(Int32 No, AXIS axis, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_Dec")]
		public static extern void Nmc_Dec(Int32 No, AXIS axis, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_StartSpd")]
		public static extern void Nmc_StartSpd(Int32 No, AXIS axis, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_Speed")]
		public static extern void Nmc_Speed(Int32 No, AXIS axis, Int32 wdata);
		/// <summary>
		/// Two overloads bind to the same Nmc_Pulse export and differ only in the managed type.
		/// Int32 -1 and UInt32 4294967295 reach native code as the same bits, 0xFFFFFFFF.
		/// </summary>
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_Pulse")]
		public static extern void Nmc_Pulse(Int32 No, AXIS axis, UInt32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_Pulse")]
		public static extern void Nmc_Pulse(Int32 No, AXIS axis, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_DecP")]
		public static extern void Nmc_DecP(Int32 No, AXIS axis, UInt32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_Center")]
		public static extern void Nmc_Center(Int32 No, AXIS axis, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_Lp")]
		public static extern void Nmc_Lp(Int32 No, AXIS axis, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_Ep")]
		public static extern void Nmc_Ep(Int32 No, AXIS axis, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_CompP")]
		public static extern void Nmc_CompP(Int32 No, AXIS axis, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_CompM")]
		public static extern void Nmc_CompM(Int32 No, AXIS axis, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_AccOfst")]
		public static extern void Nmc_AccOfst(Int32 No, AXIS axis, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_DJerk")]
		public static extern void Nmc_DJerk(Int32 No, AXIS axis, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_HomeSpd")]
		public static extern void Nmc_HomeSpd(Int32 No, AXIS axis, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_ExpMode")]
		public static extern void Nmc_ExpMode(Int32 No, AXIS axis, Int32 EM6_data, Int32 EM7_data);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_SyncMode")]
		public static extern void Nmc_SyncMode(Int32 No, AXIS axis, Int32 SM6_data, Int32 SM7_data);

		[DllImport("MC8043P.dll", EntryPoint = "Nmc_ReadLp")]
		public static extern Int32 Nmc_ReadLp(Int32 No, AXIS axis);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_ReadEp")]
		public static extern Int32 Nmc_ReadEp(Int32 No, AXIS axis);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_ReadSpeed")]
		public static extern Int32 Nmc_ReadSpeed(Int32 No, AXIS axis);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_ReadAccDec")]
		public static extern Int32 Nmc_ReadAccDec(Int32 No, AXIS axis);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_ReadSyncBuff")]
		public static extern Int32 Nmc_ReadSyncBuff(Int32 No, AXIS axis);

		[DllImport("MC8043P.dll", EntryPoint = "Nmc_GetDriveStatus")]
		public static extern Int32 Nmc_GetDriveStatus(Int32 No, AXIS axis);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_GetCNextStatus")]
		public static extern Int32 Nmc_GetCNextStatus(Int32 No);

		[DllImport("MC8043P.dll", EntryPoint = "Nmc_GetBpSc")]
		public static extern Int32 Nmc_GetBpSc(Int32 No);

		[DllImport("MC8043P.dll", EntryPoint = "Nmc_WriteRegSetAxis")]
		public static extern void Nmc_WriteRegSetAxis(Int32 No, AXIS axis, Int32 RegNumber, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_ReadRegSetAxis")]
		public static extern Int32 Nmc_ReadRegSetAxis(Int32 No, AXIS axis, Int32 RegNumber);

		/// <summary>
		/// The type system accepts any CMD member here, including drive or interpolation codes,
		/// alongside the data word.
		/// </summary>
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_WriteData")]
		public static extern void Nmc_WriteData(Int32 No, AXIS axis, CMD cmd, Int32 wdata);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_WriteData2")]
		public static extern void Nmc_WriteData2(Int32 No, AXIS axis, CMD cmd, Int32 WR6_data, Int32 WR7_data);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_ReadData")]
		public static extern Int32 Nmc_ReadData(Int32 No, AXIS axis, CMD cmd);

		/// <summary>
		/// An array of blittable structs is marshaled as a pointer to its first element and pinned
		/// for the call. The array length does not travel with it, so DataCnt is the only count the
		/// native side receives. ContinueFlg goes across as a 4-byte BOOL.
		/// </summary>
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_2BPExec")]
		public static extern Nmc_Status Nmc_2BPExec(Int32 No, DATA_2BP[] pData2Bp, Int32 DataCnt, Int32 IpAxis, bool ContinueFlg);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_3BPExec")]
		public static extern Nmc_Status Nmc_3BPExec(Int32 No, DATA_3BP[] pData3Bp, Int32 DataCnt, Int32 IpAxis, bool ContinueFlg);
		/// <summary>
		/// The _BG variants add a window handle as the first argument. Their message IDs in MSG_ID
		/// sit just above WM_USER.
		/// </summary>
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_2BPExec_BG")]
		public static extern Nmc_Status Nmc_2BPExec_BG(IntPtr User_hWnd, Int32 No, DATA_2BP[] pData2Bp, Int32 DataCnt, Int32 IpAxis, bool ContinueFlg);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_3BPExec_BG")]
		public static extern Nmc_Status Nmc_3BPExec_BG(IntPtr User_hWnd, Int32 No, DATA_3BP[] pData3Bp, Int32 DataCnt, Int32 IpAxis, bool ContinueFlg);
		/// <summary>
		/// Same shape as the 2BP and 3BP calls, with an extra SpdChgFlg bool before ContinueFlg.
		/// </summary>
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_2CIPExec")]
		public static extern Nmc_Status Nmc_2CIPExec(Int32 No, DATA_2CIP[] pData2Cip, Int32 DataCnt, Int32 IpAxis, bool SpdChgFlg, bool ContinueFlg);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_3CIPExec")]
		public static extern Nmc_Status Nmc_3CIPExec(Int32 No, DATA_3CIP[] pData3Cip, Int32 DataCnt, Int32 IpAxis, bool SpdChgFlg, bool ContinueFlg);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_2CIPExec_BG")]
		public static extern Nmc_Status Nmc_2CIPExec_BG(IntPtr User_hWnd, Int32 No, DATA_2CIP[] pData2Cip, Int32 DataCnt, Int32 IpAxis, bool SpdChgFlg, bool ContinueFlg);
		[DllImport("MC8043P.dll", EntryPoint = "Nmc_3CIPExec_BG")]
		public static extern Nmc_Status Nmc_3CIPExec_BG(IntPtr User_hWnd, Int32 No, DATA_3CIP[] pData3Cip, Int32 DataCnt, Int32 IpAxis, bool SpdChgFlg, bool ContinueFlg);

		[DllImport("MC8043P.dll", EntryPoint = "Nmc_IPStop")]
		public static extern bool Nmc_IPStop(Int32 No);

		//________MC8041P function______
		[DllImport("MC8043P.dll", EntryPoint = "OpenMC8041P")]
		public static extern bool OpenMC8041P(Int32 No);
		/// <summary>
		/// The MC8041P set is exported from the same MC8043P.dll. It takes REG_MC8041P, whose
		/// values 0x01 to 0x10 are all distinct, rather than REG_MCX314.
		/// </summary>
		[DllImport("MC8043P.dll", EntryPoint = "InpMC8041P")]
		public static extern Int32 InpMC8041P(Int32 No, REG_MC8041P reg);
		[DllImport("MC8043P.dll", EntryPoint = "OutpMC8041P")]
		public static extern void OutpMC8041P(Int32 No, REG_MC8041P reg, Int32 Dat);
		/// <summary>
		/// Declared as returning void, unlike SetEventMC8043P, so this wrapper gives no success
		/// value to check.
		/// </summary>
		[DllImport("MC8043P.dll", EntryPoint = "SetEventMC8041P")]
		public static extern void SetEventMC8041P(Int32 No, UserThread Callback);
		[DllImport("MC8043P.dll", EntryPoint = "ResetEventMC8041P")]
		public static extern void ResetEventMC8041P(Int32 No);
		[DllImport("MC8043P.dll", EntryPoint = "CloseMC8041P")]
		public static extern bool CloseMC8041P(Int32 No);
		[DllImport("MC8043P.dll", EntryPoint = "CloseAllMC8041P")]
		public static extern void CloseAllMC8041P();
		[DllImport("MC8043P.dll", EntryPoint = "ReadEventMC8041P")]
		public static extern unsafe void ReadEventMC8041P(Int32 No,Int32 *Rr3X, Int32 *Rr3Y, Int32 *Rr3Z, Int32 *Rr3U);
		[DllImport("MC8043P.dll", EntryPoint = "CheckEventMC8041P")]
		public static extern unsafe void CheckEventMC8041P(Int32 No,Int32 *Rr3X, Int32 *Rr3Y, Int32 *Rr3Z, Int32 *Rr3U);

		/// <summary>
		/// OpenCard and OpenCard_N take the callback at open time and return an IntPtr. The _N
		/// forms of the card functions add a board number as the first argument.
		/// </summary>
		[DllImport("MC8043P.dll", EntryPoint = "OpenCard")]
		public static extern IntPtr OpenCard(UserThread Callback);
		[DllImport("MC8043P.dll", EntryPoint = "OpenCard_N")]
		public static extern IntPtr OpenCard_N(Int32 No, UserThread Callback);
		[DllImport("MC8043P.dll", EntryPoint = "OutW")]
		public static extern void OutW(REG_MC8041P reg, Int32 data);
		[DllImport("MC8043P.dll", EntryPoint = "OutW_N")]
		public static extern void OutW_N(Int32 no, REG_MC8041P reg, Int32 data);
		/// <summary>
		/// InW returns a 16-bit UInt16, while OutW takes an Int32 data argument.
		/// </summary>
		[DllImport("MC8043P.dll", EntryPoint = "InW")]
		public static extern UInt16 InW(REG_MC8041P reg);
		[DllImport("MC8043P.dll", EntryPoint = "InW_N")]
		public static extern UInt16 InW_N(Int32 no, REG_MC8041P reg);

		[DllImport("MC8043P.dll", EntryPoint = "CloseCard")]
		public static extern bool CloseCard();
		[DllImport("MC8043P.dll", EntryPoint = "CloseCard_N")]
		public static extern bool CloseCard_N(Int32 no);
		[DllImport("MC8043P.dll", EntryPoint = "CloseCard_all")]
		public static extern bool CloseCard_all();

		/// <summary>
		/// Unlike ReadEventMC8043P, these take UInt16 pointers, so the caller's locals must be
		/// ushort.
		/// </summary>
		[DllImport("MC8043P.dll", EntryPoint = "ReadRR3")]
		public static extern unsafe void ReadRR3(UInt16* Rr3X, UInt16* Rr3Y, UInt16* Rr3Z, UInt16* Rr3U);
		[DllImport("MC8043P.dll", EntryPoint = "ReadRR3_N")]
		public static extern unsafe void ReadRR3_N(Int32 no, UInt16* Rr3X, UInt16* Rr3Y, UInt16* Rr3Z, UInt16* Rr3U);

		/// <summary>
		/// Takes no parameters and returns nothing. It has no UnmanagedFunctionPointer attribute,
		/// so it is marshaled with the platform default calling convention.
		/// </summary>
		public delegate void UserThread();
		/// <summary>
		/// Ten slots, indices 0 to 9, sized by MAX_BOARD_MC8043P rather than MAX_BOARD_MC8041P (4).
		/// Every slot starts as null. Storing a delegate here keeps it reachable while native code
		/// holds its pointer.
		/// </summary>
		public static UserThread[] callback = new UserThread[(int)CONST.MAX_BOARD_MC8043P];
	}

	/// <summary>
	/// Sequential layout with four UInt16 fields gives 8 bytes per element in the array passed to
	/// Nmc_2BPExec.
	/// </summary>
	public struct DATA_2BP
	{
		public UInt16 Bp1p, Bp1m, Bp2p, Bp2m;
		public DATA_2BP(UInt16 bp1p, UInt16 bp1m, UInt16 bp2p, UInt16 bp2m)
		{
			Bp1p = bp1p;
			Bp1m = bp1m;
			Bp2p = bp2p;
			Bp2m = bp2m;
		}
	}
	/// <summary>
	/// Six UInt16 fields give 12 bytes per element for Nmc_3BPExec.
	/// </summary>
	public struct DATA_3BP
	{
		public UInt16 Bp1p, Bp1m, Bp2p, Bp2m, Bp3p, Bp3m;
		public DATA_3BP(UInt16 bp1p, UInt16 bp1m, UInt16 bp2p, UInt16 bp2m, UInt16 bp3p, UInt16 bp3m)
		{
			Bp1p = bp1p;
			Bp1m = bp1m;
			Bp2p = bp2p;
			Bp2m = bp2m;
			Bp3p = bp3p;
			Bp3m = bp3m;
		}
	}
	/// <summary>
	/// Two UInt16 fields (4 bytes) followed by four Int32 fields (16 bytes) give 20 bytes per
	/// element with no padding.
	/// </summary>
	public struct DATA_2CIP
	{
		public UInt16 Command, Speed;
		public Int32 EndP1, EndP2,Center1,Center2;
		public DATA_2CIP(UInt16 command, UInt16 speed, Int32 endp1, Int32 endp2, Int32 center1, Int32 center2)
		{
			Command = command;
			Speed = speed;
			EndP1 = endp1;
			EndP2 = endp2;
			Center1 = center1;
			Center2 = center2;
		}
	}
	/// <summary>
	/// Three Int32 fields plus a trailing UInt16 make 14 bytes. Default packing pads this to 16, so
	/// array elements sit 16 bytes apart.
	/// </summary>
	public struct DATA_3CIP
	{
		public Int32 EndP1, EndP2, EndP3;
		public UInt16 Speed;
		public DATA_3CIP(Int32 endp1, Int32 endp2, Int32 endp3, UInt16 speed)
		{
			EndP1 = endp1;
			EndP2 = endp2;
			EndP3 = endp3;
			Speed = speed;
		}
	}

	/// <summary>
	/// Enum members must be cast to int to be used as sizes, as the callback array does.
	/// </summary>
	public enum CONST : int
	{
		MAX_BOARD_MC8043P = 10,
		MAX_BOARD_MC8041P = 4,

	}
	/// <summary>
	/// WM_USER (0x0400) is where the Windows private message range begins. WM_BP_END is 0x0401 and
	/// WM_CIP_END is 0x0402.
	/// </summary>
	public enum MSG_ID : int
	{
		WM_USER = 0x0400,
		WM_BP_END = (WM_USER + 1),
		WM_CIP_END = (WM_USER + 2),
	}
	/// <summary>
	/// The codes fall into groups: 0x00 to 0x0e with data, 0x10 to 0x14 for reads, 0x20 to 0x27,
	/// 0x30 to 0x3d, and 0x60 to 0x65. CMD_NOP is 0x0f.
	/// </summary>
	public enum CMD : int
	{
		CMD_Range = 0x00,
		CMD_Jerk = 0x01,
		CMD_Acc = 0x02,
		CMD_Dec = 0x03,
		CMD_StartSpd = 0x04,
		CMD_Speed = 0x05,
		CMD_Pulse = 0x06,
		CMD_DecP = 0x07,
		CMD_Center = 0x08,
		CMD_Lp = 0x09,
		CMD_Ep = 0x0a,
		CMD_CompP = 0x0b,
		CMD_CompM = 0x0c,
		CMD_AccOfst = 0x0d,
		CMD_DJerk = 0x0e,
		CMD_ExpMode = 0x60,
		CMD_HomeSpd = 0x61,
		CMD_SyncMode = 0x64,
		CMD_ReadLp = 0x10,
		CMD_ReadEp = 0x11,
		CMD_ReadSpeed = 0x12,
		CMD_ReadAccDec = 0x13,
		CMD_ReadSyncBuff = 0x14,
		CMD_F_DRV_P = 0x20,
		CMD_F_DRV_M = 0x21,
		CMD_C_DRV_P = 0x22,
		CMD_C_DRV_M = 0x23,
		CMD_START_HOLD = 0x24,
		CMD_START_FREE = 0x25,
		/// <summary>
		/// Has the same value, 0x25, as CMD_START_FREE. The two compare equal, and ToString on
		/// either may return either name.
		/// </summary>
		CMD_STP_STS_CLR = 0x25,
		CMD_STOP_DEC = 0x26,
		CMD_STOP_SUDDEN = 0x27,
		CMD_IP_2ST = 0x30,
		CMD_IP_3ST = 0x31,
		CMD_IP_CW = 0x32,
		CMD_IP_CCW = 0x33,
		CMD_IP_2BP = 0x34,
		CMD_IP_3BP = 0x35,
		CMD_BP_ENABLED = 0x36,
		CMD_BP_DISABLED = 0x37,
		CMD_BP_STACK = 0x38,
		CMD_BP_CLR = 0x39,
		CMD_IP_1STEP = 0x3a,
		CMD_IP_DEC_VALID = 0x3b,
		CMD_IP_DEC_INVALID = 0x3c,
		CMD_IP_INTRPT_CLR = 0x3d,
		CMD_HOME_EXEC = 0x62,
		CMD_DEVCTR_CLR = 0x63,
		CMD_SYNC_ACTIVE = 0x65,
		CMD_NOP = 0x0f
	}

	/// <summary>
	/// ALL is 0x0f, the OR of X, Y, Z and U (1, 2, 4 and 8). NONE is 0.
	/// </summary>
	public enum AXIS
	{
		ALL = 0x0f,
		X = 1,
		Y = 2,
		Z = 4,
		U = 8,
		NONE = 0x00
	}
	/// <summary>
	/// The second hex digit from the right picks the family: 1 for BP, 2 for CIP. The low byte then
	/// gives 0x01 and 0x02 for start and end, 0x1x for setup errors and 0x2x for stops. For
	/// example, 0x223 is CIP_DRIVE_ERR. A value not in the list still converts but matches no
	/// member.
	/// </summary>
	public enum Nmc_Status : uint
	{
		BP_START = 0x00000101,
		BP_END = 0x00000102,
		BP_CNT_ERR = 0x00000111,
		BP_ALREADY_EXEC = 0x00000112,
		BP_THREAD_ERR = 0x00000113,
		BP_MALLOC_ERR = 0x00000114,
		BP_STOP = 0x00000121,
		BP_USER_STOP = 0x00000122,
		BP_DRIVE_ERR = 0x00000123,

		CIP_START = 0x00000201,
		CIP_END = 0x00000202,
		CIP_CNT_ERR = 0x00000211,
		CIP_ALREADY_EXEC = 0x00000212,
		CIP_THREAD_ERR = 0x00000213,
		CIP_MALLOC_ERR = 0x00000214,
		CIP_CMD_ERR = 0x00000215,
		CIP_STOP = 0x00000221,
		CIP_USER_STOP = 0x00000222,
		CIP_DRIVE_ERR = 0x00000223
	}
	/// <summary>
	/// Int-based, so each value is marshaled as 32 bits. WRn and RRn are equal values under two
	/// names.
	/// </summary>
	public enum REG_MCX314 : int
	{
		WR0 = 0,
		WR1 = 1,
		WR2 = 2,
		WR3 = 3,
		WR4 = 4,
		WR5 = 5,
		WR6 = 6,
		WR7 = 7,
		RR0 = 0,
		RR1 = 1,
		RR2 = 2,
		RR3 = 3,
		RR4 = 4,
		RR5 = 5,
		RR6 = 6,
		RR7 = 7,
	}
	/// <summary>
	/// Based on ushort, so P/Invoke passes it as a 16-bit value, while REG_MCX314 passes 32 bits.
	/// </summary>
	public enum REG_MC8041P : ushort
	{
		WR0 = 0x01,
		WR1 = 0x02,
		WR2 = 0x03,
		WR3 = 0x04,
		WR4 = 0x05,
		WR5 = 0x06,
		WR6 = 0x07,
		WR7 = 0x08,
		RR0 = 0x09,
		RR1 = 0x0a,
		RR2 = 0x0b,
		RR3 = 0x0c,
		RR4 = 0x0d,
		RR5 = 0x0e,
		RR6 = 0x0f,
		RR7 = 0x10,
	}

	/// <summary>
	/// These are indices 0 to 3, not the bit values of AXIS. IP_Y is 1 while AXIS.Y is 2, so one
	/// cannot be cast to the other.
	/// </summary>
	public enum IP_AXIS : int
	{
		IP_X = 0,
		IP_Y = 1,
		IP_Z = 2,
		IP_U = 3,
	}
}
