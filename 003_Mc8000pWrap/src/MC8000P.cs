/*
 * Exposes the native MC8000P.dll motion-controller driver to .NET as static P/Invoke declarations,
 * with no managed logic of its own. Each call goes straight to the export named in its EntryPoint,
 * and results come back unchanged through the return value or the out and ref arguments. Most
 * calls are routed by a board number No, per-chip calls add an IcNo, and per-axis calls add an
 * AXIS value. Boards are opened and closed through the BOARD group, callbacks are registered in
 * the INTERRUPT group, and settings and registers are written and read through the COMMAND groups.
 * Whole interpolation runs are handed over as struct arrays in the IP Mode group, and the static
 * callback array is the only managed state.
 */
using System;
using System.Runtime.InteropServices;

namespace Mc8000pWrap
{
    //------------------------------------------------------------------------------
    //! @brief MC8000 Wrapper Class
    //------------------------------------------------------------------------------
    public class MC8000P
    {
        //*************************************************************
        // User mcwdrv     
        //*************************************************************

        //
        // DllImport MC8000P.dll(C++ function names)
        //

        //-------------------------------------------
        // User functions
        //-------------------------------------------

        //
        // BOARD
        //

        [DllImport("MC8000P.dll", EntryPoint = "Nmc_Open")]
        public static extern bool Nmc_Open(int No, bool IntrptFlg);
        /// <summary>
        /// Each bool result is marshaled from a 4-byte Win32 BOOL, so any nonzero driver return
        /// reads as true. The marshaler throws no exception when the driver reports failure, so the
        /// bool is the only failure signal and must be checked.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_Close")]
        public static extern bool Nmc_Close(int No);
        /// <summary>
        /// Unlike Nmc_Close, this takes no board number at all, and its bool result is the only
        /// sign of whether the driver succeeded.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_CloseAll")]
        public static extern bool Nmc_CloseAll();
        /// <summary>
        /// DeviceID is written by the driver. Its value is meaningful
        /// only when the call returns true.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_GetBoardInfo")]
        public static extern bool Nmc_GetBoardInfo(int No, ref ushort DeviceID);
        /// <summary>
        /// The register is chosen by a REG_MCX value, which crosses as its underlying integer. An
        /// int cast to REG_MCX outside the defined members still reaches the driver, because
        /// nothing on the managed side checks it.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_InPort")]
        public static extern int Nmc_InPort(int No, REG_MCX reg);
        /// <summary>
        /// Returns nothing, so a port write has no result to check. Where the same REG_MCX register
        /// is readable, Nmc_InPort on it is the way to observe the effect.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_OutPort")]
        public static extern void Nmc_OutPort(int No, REG_MCX reg, int Dat);
        /// <summary>
        /// Unlike Nmc_OutPort, this addresses a register by chip number IcNo and a plain integer
        /// RegNum, with no enum to limit the values. Reading back means calling Nmc_ReadReg with
        /// the same No, IcNo and RegNum.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_WriteReg")]
        public static extern void Nmc_WriteReg(int No, int IcNo, int RegNum, int Dat);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadReg")]
        public static extern int Nmc_ReadReg(int No, int IcNo, int RegNum);

        //
        // INTERRUPT
        // 

        public delegate void UserThread(int param);
        /// <summary>
        /// A delegate passed to Nmc_SetEvent becomes a native function pointer that stays valid
        /// only while the delegate object is reachable from managed code. A static slot per board
        /// gives it such a reference. The array holds 16 slots, so board 15 uses callback[15],
        /// while a board number of 16 or more would throw IndexOutOfRangeException if used as an
        /// index.
        /// </summary>
        public static UserThread[] callback = new UserThread[16];   // 16 Board

        /// <summary>
        /// The marshaler keeps the delegate alive only for the duration of this call. If nothing
        /// else references it, the garbage collector may reclaim it while the driver still holds
        /// the pointer, so keep it referenced for as long as the driver may call it.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_SetEvent")]
        public static extern bool Nmc_SetEvent(int No, UserThread Callback, int param);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ResetEvent")]
        public static extern bool Nmc_ResetEvent(int No);
        /// <summary>
        /// The four out ints are written by the driver through pointers, one each for the X, Y, Z
        /// and U sets. Check the bool result before relying on them.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadEvent")]
        public static extern bool Nmc_ReadEvent(int No, int IcNo, out int RrIrX, out int RrIrY, out int RrIrZ, out int RrIrU);
        /// <summary>
        /// Has exactly the same parameter list as Nmc_ReadEvent, so the two are interchangeable at
        /// a call site and differ only in the export they reach.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_CheckEvent")]
        public static extern bool Nmc_CheckEvent(int No, int IcNo, out int RrIrX, out int RrIrY, out int RrIrZ, out int RrIrU);

        //
        // COMMAND (Note)
        //   wDataは+1の値を指定すること
        //

        //----- General purposes command -----
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_Reset")]
        public static extern void Nmc_Reset(int No, int IcNo);
        /// <summary>
        /// AXIS and CMD both cross as their underlying integers. Any integer cast to either enum is
        /// passed on without validation.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_Command")]
        public static extern void Nmc_Command(int No, int IcNo, AXIS axis, CMD cmd);
        /// <summary>
        /// Takes no AXIS, so the command goes to the chip as a whole rather than to a chosen axis.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_Command_IP")]
        public static extern void Nmc_Command_IP(int No, int IcNo, CMD cmd);
        /// <summary>
        /// The numbered register calls have two shapes. WriteReg0 and WriteReg4 to WriteReg7 take
        /// no AXIS, while WriteReg1 to WriteReg3 take one. The readers follow the same split, with
        /// ReadReg1 and ReadReg3 declared further down under the CIP heading.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_WriteReg0")]
        public static extern void Nmc_WriteReg0(int No, int IcNo, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_WriteReg1")]
        public static extern void Nmc_WriteReg1(int No, int IcNo, AXIS axis, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_WriteReg2")]
        public static extern void Nmc_WriteReg2(int No, int IcNo, AXIS axis, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_WriteReg3")]
        public static extern void Nmc_WriteReg3(int No, int IcNo, AXIS axis, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_WriteReg4")]
        public static extern void Nmc_WriteReg4(int No, int IcNo, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_WriteReg5")]
        public static extern void Nmc_WriteReg5(int No, int IcNo, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_WriteReg6")]
        public static extern void Nmc_WriteReg6(int No, int IcNo, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_WriteReg7")]
        public static extern void Nmc_WriteReg7(int No, int IcNo, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadReg0")]
        public static extern int Nmc_ReadReg0(int No, int IcNo);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadReg2")]
        public static extern int Nmc_ReadReg2(int No, int IcNo, AXIS axis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadReg4")]
        public static extern int Nmc_ReadReg4(int No, int IcNo);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadReg5")]
        public static extern int Nmc_ReadReg5(int No, int IcNo);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadReg6")]
        public static extern int Nmc_ReadReg6(int No, int IcNo);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadReg7")]
        public static extern int Nmc_ReadReg7(int No, int IcNo);

        //----- CIP MODE  -----

        //
        // WRITE 
        //
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadReg1")]
        public static extern int Nmc_ReadReg1(int No, int IcNo, AXIS axis);
        /// <summary>
        /// Differs from Nmc_ReadReg3 only by the extra page argument, which is passed to the driver
        /// unchanged together with the axis.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadReg3P")]
        public static extern int Nmc_ReadReg3P(int No, int IcNo, AXIS axis, int page);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadReg3")]
        public static extern int Nmc_ReadReg3(int No, int IcNo, AXIS axis);
        /// <summary>
        /// Most setters from here down share one shape: board, chip, axis, then one 32-bit value,
        /// and no return. Reading a value back therefore needs the matching call in the READ group.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_Jerk")]
        public static extern void Nmc_Jerk(int No, int IcNo, AXIS axis, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_Acc")]
        public static extern void Nmc_Acc(int No, int IcNo, AXIS axis, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_Dec")]
        public static extern void Nmc_Dec(int No, int IcNo, AXIS axis, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_StartSpd")]
        public static extern void Nmc_StartSpd(int No, int IcNo, AXIS axis, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_Speed")]
        public static extern void Nmc_Speed(int No, int IcNo, AXIS axis, int wdata);
        /// <summary>
        /// Both Nmc_Pulse overloads bind to one export and send the same 32 bits. This uint form
        /// accepts counts up to 4294967295 without a cast. For example, 3000000000 would have to be
        /// written as -1294967296 in int form.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_Pulse")]
        public static extern void Nmc_Pulse(int No, int IcNo, AXIS axis, uint wdata);
        /// <summary>
        /// This int form serves callers holding a signed value. Passing -1 here sends 0xFFFFFFFF,
        /// exactly what the uint overload sends for 4294967295. C# picks this overload for an int
        /// argument and the other one for a uint.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_Pulse")]
        public static extern void Nmc_Pulse(int No, int IcNo, AXIS axis, int wdata);
        /// <summary>
        /// Only a uint form is declared, so a signed int variable needs an explicit cast. In the
        /// default unchecked context the cast keeps the bits, so a variable holding -1 becomes
        /// 4294967295.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_DecP")]
        public static extern void Nmc_DecP(int No, int IcNo, AXIS axis, uint wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_Center")]
        public static extern void Nmc_Center(int No, int IcNo, AXIS axis, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_Lp")]
        public static extern void Nmc_Lp(int No, int IcNo, AXIS axis, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_Ep")]
        public static extern void Nmc_Ep(int No, int IcNo, AXIS axis, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_CompP")]
        public static extern void Nmc_CompP(int No, int IcNo, AXIS axis, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_CompM")]
        public static extern void Nmc_CompM(int No, int IcNo, AXIS axis, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_AccOfst")]
        public static extern void Nmc_AccOfst(int No, int IcNo, AXIS axis, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_DJerk")]
        public static extern void Nmc_DJerk(int No, int IcNo, AXIS axis, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_HomeSpd")]
        public static extern void Nmc_HomeSpd(int No, int IcNo, AXIS axis, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_Range")]
        public static extern void Nmc_Range(int No, int IcNo, AXIS axis, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_LpMax")]
        public static extern void Nmc_LpMax(int No, int IcNo, AXIS axis, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_RpMax")]
        public static extern void Nmc_RpMax(int No, int IcNo, AXIS axis, int wdata);
        /// <summary>
        /// MR0 to MR3 are four separate exports, one per index, rather than one call taking an
        /// index. The READ group mirrors them with Nmc_ReadMR0 to Nmc_ReadMR3.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_MR0")]
        public static extern void Nmc_MR0(int No, int IcNo, AXIS axis, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_MR1")]
        public static extern void Nmc_MR1(int No, int IcNo, AXIS axis, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_MR2")]
        public static extern void Nmc_MR2(int No, int IcNo, AXIS axis, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_MR3")]
        public static extern void Nmc_MR3(int No, int IcNo, AXIS axis, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_SpeedInc")]
        public static extern void Nmc_SpeedInc(int No, int IcNo, AXIS axis, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_Timer")]
        public static extern void Nmc_Timer(int No, int IcNo, AXIS axis, int wdata);
        /// <summary>
        /// TPMax, HLNumber, HLValue and the later IPMode take no AXIS, so each value applies to the
        /// chip as a whole.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_TPMax")]
        public static extern void Nmc_TPMax(int No, int IcNo, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_HLNumber")]
        public static extern void Nmc_HLNumber(int No, int IcNo, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_HLValue")]
        public static extern void Nmc_HLValue(int No, int IcNo, int wdata);
        /// <summary>
        /// Sends two values in one call, Lwdata then Wwdata. Both are plain ints, so swapping them
        /// compiles without complaint.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_Split1")]
        public static extern void Nmc_Split1(int No, int IcNo, AXIS axis, int Lwdata, int Wwdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_Split2")]
        public static extern void Nmc_Split2(int No, int IcNo, AXIS axis, int wdata);
        /// <summary>
        /// Takes two mode values, EM6_data then EM7_data, while the mode setters from Nmc_HomeMode
        /// down each take a single value. Argument order matters, because the compiler cannot catch
        /// two swapped ints.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ExpMode")]
        public static extern void Nmc_ExpMode(int No, int IcNo, AXIS axis, int EM6_data, int EM7_data);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_SyncMode")]
        public static extern void Nmc_SyncMode(int No, int IcNo, AXIS axis, int SM6_data, int SM7_data);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_HomeMode")]
        public static extern void Nmc_HomeMode(int No, int IcNo, AXIS axis, int SM6_data);
        /// <summary>
        /// Each of these mode setters sends one value for one axis and returns nothing. A wrong
        /// value is only visible through a later read.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_MRmMode")]
        public static extern void Nmc_MRmMode(int No, int IcNo, AXIS axis, int WR6_data);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_PIO1Mode")]
        public static extern void Nmc_PIO1Mode(int No, int IcNo, AXIS axis, int WR6_data);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_PIO2Mode")]
        public static extern void Nmc_PIO2Mode(int No, int IcNo, AXIS axis, int WR6_data);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_HMSrch1Mode")]
        public static extern void Nmc_HMSrch1Mode(int No, int IcNo, AXIS axis, int WR6_data);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_HMSrch2Mode")]
        public static extern void Nmc_HMSrch2Mode(int No, int IcNo, AXIS axis, int WR6_data);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_FilterMode")]
        public static extern void Nmc_FilterMode(int No, int IcNo, AXIS axis, int WR6_data);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_Sync0Mode")]
        public static extern void Nmc_Sync0Mode(int No, int IcNo, AXIS axis, int WR6_data);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_Sync1Mode")]
        public static extern void Nmc_Sync1Mode(int No, int IcNo, AXIS axis, int WR6_data);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_Sync2Mode")]
        public static extern void Nmc_Sync2Mode(int No, int IcNo, AXIS axis, int WR6_data);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_Sync3Mode")]
        public static extern void Nmc_Sync3Mode(int No, int IcNo, AXIS axis, int WR6_data);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_IPMode")]
        public static extern void Nmc_IPMode(int No, int IcNo, int wdata);

        //
        // READ 
        //
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadLp")]
        public static extern int Nmc_ReadLp(int No, int IcNo, AXIS axis);
        /// <summary>
        /// Every reader in this group returns a 32-bit int. A register holding an unsigned count
        /// above int.MaxValue therefore arrives negative and can be recovered with an unchecked
        /// cast to uint, so -1294967296 becomes 3000000000.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadEp")]
        public static extern int Nmc_ReadEp(int No, int IcNo, AXIS axis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadSpeed")]
        public static extern int Nmc_ReadSpeed(int No, int IcNo, AXIS axis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadAccDec")]
        public static extern int Nmc_ReadAccDec(int No, int IcNo, AXIS axis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadSyncBuff")]
        public static extern int Nmc_ReadSyncBuff(int No, int IcNo, AXIS axis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadMR0")]
        public static extern int Nmc_ReadMR0(int No, int IcNo, AXIS axis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadMR1")]
        public static extern int Nmc_ReadMR1(int No, int IcNo, AXIS axis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadMR2")]
        public static extern int Nmc_ReadMR2(int No, int IcNo, AXIS axis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadMR3")]
        public static extern int Nmc_ReadMR3(int No, int IcNo, AXIS axis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadCT")]
        public static extern int Nmc_ReadCT(int No, int IcNo, AXIS axis);
        /// <summary>
        /// ReadTX, ReadCHLN, ReadHLV and ReadUI take no AXIS and return a single chip-wide value.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadTX")]
        public static extern int Nmc_ReadTX(int No, int IcNo);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadCHLN")]
        public static extern int Nmc_ReadCHLN(int No, int IcNo);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadHLV")]
        public static extern int Nmc_ReadHLV(int No, int IcNo);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadWR1")]
        public static extern int Nmc_ReadWR1(int No, int IcNo, AXIS axis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadWR2")]
        public static extern int Nmc_ReadWR2(int No, int IcNo, AXIS axis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadWR3")]
        public static extern int Nmc_ReadWR3(int No, int IcNo, AXIS axis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadMRM")]
        public static extern int Nmc_ReadMRM(int No, int IcNo, AXIS axis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadP1M")]
        public static extern int Nmc_ReadP1M(int No, int IcNo, AXIS axis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadP2M")]
        public static extern int Nmc_ReadP2M(int No, int IcNo, AXIS axis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadAc")]
        public static extern int Nmc_ReadAc(int No, int IcNo, AXIS axis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadStartSpd")]
        public static extern int Nmc_ReadStartSpd(int No, int IcNo, AXIS axis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadSetSpeed")]
        public static extern int Nmc_ReadSetSpeed(int No, int IcNo, AXIS axis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadPulse")]
        public static extern int Nmc_ReadPulse(int No, int IcNo, AXIS axis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadSplitL")]
        public static extern int Nmc_ReadSplitL(int No, int IcNo, AXIS axis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadSplitW")]
        public static extern int Nmc_ReadSplitW(int No, int IcNo, AXIS axis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadUI")]
        public static extern int Nmc_ReadUI(int No, int IcNo);
        /// <summary>
        /// The status comes back as a raw int for one axis. Each call asks the driver afresh, and
        /// nothing here caches the value.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_GetDriveStatus")]
        public static extern int Nmc_GetDriveStatus(int No, int IcNo, AXIS axis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_GetCNextStatus")]
        public static extern int Nmc_GetCNextStatus(int No, int IcNo);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_GetBpSc")]
        public static extern int Nmc_GetBpSc(int No, int IcNo);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_GetSc")]
        public static extern int Nmc_GetSc(int No, int IcNo);

        //----- Register Access -----
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_WriteRegSetAxis")]
        public static extern void Nmc_WriteRegSetAxis(int No, int IcNo, AXIS axis, int RegNumber, int wdata);
        /// <summary>
        /// Pairs with Nmc_WriteRegSetAxis. Both take the register number as a plain int together
        /// with an AXIS, so reading back after a write means passing the same No, IcNo, axis and
        /// RegNumber.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadRegSetAxis")]
        public static extern int Nmc_ReadRegSetAxis(int No, int IcNo, AXIS axis, int RegNumber);
        /// <summary>
        /// Here the CMD value, not the method name, selects which setting is written. One call
        /// shape can therefore reach any setting the driver maps to a command code, and a
        /// mismatched CMD is passed on unchecked.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_WriteData")]
        public static extern void Nmc_WriteData(int No, int IcNo, AXIS axis, CMD cmd, int wdata);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadData")]
        public static extern int Nmc_ReadData(int No, int IcNo, AXIS axis, CMD cmd);
        /// <summary>
        /// Like Nmc_WriteData, but it carries two values, WR6_data then WR7_data, in one call.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_WriteData2")]
        public static extern void Nmc_WriteData2(int No, int IcNo, AXIS axis, CMD cmd, int WR6_data, int WR7_data);
        /// <summary>
        /// ReadLongData, ReadShortLData and ReadShortHData take identical arguments and all return
        /// int. They differ only in the export they reach, and none widens its result beyond 32
        /// bits.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadLongData")]
        public static extern int Nmc_ReadLongData(int No, int IcNo, AXIS axis, CMD cmd);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadShortLData")]
        public static extern int Nmc_ReadShortLData(int No, int IcNo, AXIS axis, CMD cmd);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_ReadShortHData")]
        public static extern int Nmc_ReadShortHData(int No, int IcNo, AXIS axis, CMD cmd);

        //
        //  IP  Mode
        //
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_2BPExec")]
        public static extern Nmc_Status Nmc_2BPExec(int No, int IcNo, DATA_2BP[] pData2Bp, int DataCnt, int IpAxis, bool ContinueFlg);
        /// <summary>
        /// The struct array is marshaled as a pointer to its first element, so the driver learns
        /// the length only from DataCnt. DataCnt must not exceed the array length. The Nmc_Status
        /// result is whatever enum value the driver returns, with no translation on the managed
        /// side.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_3BPExec")]
        public static extern Nmc_Status Nmc_3BPExec(int No, int IcNo, DATA_3BP[] pData3Bp, int DataCnt, int IpAxis, bool ContinueFlg);
        // ノンブロッキングメソッド
        // ユーザーアプリケーションに割り込みを掛ける為にハンドルを引数に追加した。
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_2BPExec_BG")]
        public static extern Nmc_Status Nmc_2BPExec_BG(IntPtr User_hWnd, int No, int IcNo, DATA_2BP[] pData2Bp, int DataCnt, int IpAxis, bool ContinueFlg);
        /// <summary>
        /// Each _BG form takes a window handle first and otherwise matches its blocking
        /// counterpart. The handle is the window that receives the driver's messages, which are
        /// decoded with Nmc_IPGetMsgNo.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_3BPExec_BG")]
        public static extern Nmc_Status Nmc_3BPExec_BG(IntPtr User_hWnd, int No, int IcNo, DATA_3BP[] pData3Bp, int DataCnt, int IpAxis, bool ContinueFlg);

        /// <summary>
        /// SpdChgFlg comes ahead of ContinueFlg. Both are bools marshaled as 4-byte BOOL values,
        /// and as adjacent arguments of the same type they can be swapped without a compiler error.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_2CIPExec")]
        public static extern Nmc_Status Nmc_2CIPExec(int No, int IcNo, DATA_2CIP[] pData2Cip, int DataCnt, int IpAxis, bool SpdChgFlg, bool ContinueFlg);
        /// <summary>
        /// Each variant is declared with its own element type, so passing a DATA_2CIP array here is
        /// rejected at compile time.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_3CIPExec")]
        public static extern Nmc_Status Nmc_3CIPExec(int No, int IcNo, DATA_3CIP[] pData3Cip, int DataCnt, int IpAxis, bool SpdChgFlg, bool ContinueFlg);
        // ノンブロッキングメソッド
        // ユーザーアプリケーションに割り込みを掛ける為にハンドルを引数に追加した。
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_2CIPExec_BG")]
        public static extern Nmc_Status Nmc_2CIPExec_BG(IntPtr User_hWnd, int No, int IcNo, DATA_2CIP[] pData2Cip, int DataCnt, int IpAxis, bool SpdChgFlg, bool ContinueFlg);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_3CIPExec_BG")]
        public static extern Nmc_Status Nmc_3CIPExec_BG(IntPtr User_hWnd, int No, int IcNo, DATA_3CIP[] pData3Cip, int DataCnt, int IpAxis, bool SpdChgFlg, bool ContinueFlg);


        /// <summary>
        /// The MC8500P exports drop ContinueFlg and add a 4-axis form taking DATA_4BP. The caller
        /// chooses between these and Nmc_2BPExec, because nothing here detects which one fits the
        /// board.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_2BPExecMC8500P")]
        public static extern Nmc_Status Nmc_2BPExecMC8500P(int No, int IcNo, DATA_2BP[] pData2Bp, int DataCnt, int IpAxis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_3BPExecMC8500P")]
        public static extern Nmc_Status Nmc_3BPExecMC8500P(int No, int IcNo, DATA_3BP[] pData3Bp, int DataCnt, int IpAxis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_4BPExecMC8500P")]
        public static extern Nmc_Status Nmc_4BPExecMC8500P(int No, int IcNo, DATA_4BP[] pData4Bp, int DataCnt, int IpAxis);
        // ノンブロッキングメソッド
        // ユーザーアプリケーションに割り込みを掛ける為にハンドルを引数に追加した。
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_2BPExecMC8500P_BG")]
        public static extern Nmc_Status Nmc_2BPExecMC8500P_BG(IntPtr User_hWnd, int No, int IcNo, DATA_2BP[] pData2Bp, int DataCnt, int IpAxis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_3BPExecMC8500P_BG")]
        public static extern Nmc_Status Nmc_3BPExecMC8500P_BG(IntPtr User_hWnd, int No, int IcNo, DATA_3BP[] pData3Bp, int DataCnt, int IpAxis);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_4BPExecMC8500P_BG")]
        public static extern Nmc_Status Nmc_4BPExecMC8500P_BG(IntPtr User_hWnd, int No, int IcNo, DATA_4BP[] pData4Bp, int DataCnt, int IpAxis);

        /// <summary>
        /// The CIP calls in this family use their own _MC8500P element structs instead of DATA_2CIP
        /// and its siblings. Arrays built for Nmc_2CIPExec cannot be passed here without
        /// conversion. SpdChgFlg is kept, but ContinueFlg is not.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_2CIPExecMC8500P")]
        public static extern Nmc_Status Nmc_2CIPExecMC8500P(int No, int IcNo, DATA_2CIP_MC8500P[] pData2Cip, int DataCnt, int IpAxis, bool SpdChgFlg);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_3CIPExecMC8500P")]
        public static extern Nmc_Status Nmc_3CIPExecMC8500P(int No, int IcNo, DATA_3CIP_MC8500P[] pData3Cip, int DataCnt, int IpAxis, bool SpdChgFlg);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_4CIPExecMC8500P")]
        public static extern Nmc_Status Nmc_4CIPExecMC8500P(int No, int IcNo, DATA_4CIP_MC8500P[] pData4Cip, int DataCnt, int IpAxis, bool SpdChgFlg);
        // ノンブロッキングメソッド
        // ユーザーアプリケーションに割り込みを掛ける為にハンドルを引数に追加した。
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_2CIPExecMC8500P_BG")]
        public static extern Nmc_Status Nmc_2CIPExecMC8500P_BG(IntPtr User_hWnd, int No, int IcNo, DATA_2CIP_MC8500P[] pData2Cip, int DataCnt, int IpAxis, bool SpdChgFlg);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_3CIPExecMC8500P_BG")]
        public static extern Nmc_Status Nmc_3CIPExecMC8500P_BG(IntPtr User_hWnd, int No, int IcNo, DATA_3CIP_MC8500P[] pData3Cip, int DataCnt, int IpAxis, bool SpdChgFlg);
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_4CIPExecMC8500P_BG")]
        public static extern Nmc_Status Nmc_4CIPExecMC8500P_BG(IntPtr User_hWnd, int No, int IcNo, DATA_4CIP_MC8500P[] pData4Cip, int DataCnt, int IpAxis, bool SpdChgFlg);

        // 位置同期
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_MLTExec")]
        public static extern Nmc_Status Nmc_MLTExec(int No, int MainIcNo, DATA_MLT_MAIN[] pDataMain, DATA_MLT_SUB[] pDataSub, int DataCnt, int MainIpAxis, int SubIpAxis, bool SpdChgFlg, bool ContinueFlg);
        // ノンブロッキングメソッド
        // ユーザーアプリケーションに割り込みを掛ける為にハンドルを引数に追加した。
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_MLTExec_BG")]
        public static extern Nmc_Status Nmc_MLTExec(IntPtr User_hWnd, int No, int MainIcNo, DATA_MLT_MAIN[] pDataMain, DATA_MLT_SUB[] pDataSub, int DataCnt, int MainIpAxis, int SubIpAxis, bool SpdChgFlg, bool ContinueFlg);

        /// <summary>
        /// Passing by ref sends the struct's address instead of a copy of its fields. Ref
        /// marshaling is in and out, so any fields the driver writes are visible in the caller's
        /// variable after the call.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_HLValueExec")]
        public static extern Nmc_Status Nmc_HLValueExec(int No, int IcNo, ref DATA_HL pDataHl);    // Must be "ref"
        /// <summary>
        /// Follows the same ref rule as Nmc_HLValueExec. One DATA_HL variable can be passed to both
        /// calls, and after either call it holds whatever the driver wrote into it.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_HLExec")]
        public static extern Nmc_Status Nmc_HLExec(int No, int IcNo, ref DATA_HL pDataHl);    // Must be "ref"
        /// <summary>
        /// Returns bool, unlike the Exec calls, which return Nmc_Status. It takes only the board
        /// and chip, with no axis or data.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_IPStop")]
        public static extern bool Nmc_IPStop(int No, int IcNo);
        /// <summary>
        /// Takes the wParam of a message received on the window handle given to a _BG call. The
        /// driver writes the board and chip numbers encoded in it to No and IcNo.
        /// </summary>
        [DllImport("MC8000P.dll", EntryPoint = "Nmc_IPGetMsgNo")]
        public static extern void Nmc_IPGetMsgNo(int wParam, out int No, out int IcNo);	// NonBlocking IP実行中の中断メッセージ取得に使用

    }

}
