namespace Mc8000pWrap
{
    // The types that MC8000P's declarations and the C# samples (012-015) use, with only the
    // members they name. Values: 004's MC8000P_DLL.vb constants, 001's Module1 result codes and
    // the callers' comments.

    /// <summary>Axis bits (004: AXIS_X = 1, AXIS_Y = 2, AXIS_Z = 4, AXIS_U = 8, AXIS_ALL = 15).</summary>
    public enum AXIS : int
    {
        X = 1,
        Y = 2,
        Z = 4,
        U = 8,
        ALL = 15,
        AXIS_X = 1,
        AXIS_XYZU = 15,
        AXIS_100X = 1,
        AXIS_100Y = 2,
        AXIS_100Z = 4,
        AXIS_100U = 8,
    }

    /// <summary>Drive commands (004: CMD_F_DRV_P/M, CMD_STOP_DEC, CMD_STOP_SUDDEN, CMD_HOME_EXEC).</summary>
    public enum CMD : int
    {
        CMD_INC_DRV = 0x20,             // + fixed-pulse drive
        CMD_DEC_DRV = 0x21,             // - fixed-pulse drive
        CMD_SD_AND_SMOOTH_STOP = 0x26,  // decelerating stop
        DRV_PLS = 0x20,
        DRV_MNS = 0x21,
        STOP = 0x27,                    // sudden stop, as the VB twins' stop buttons (39)
        D_START = 0x62,                 // automatic home search start
        D_SLOWDOWN_STOP = 0x26,
    }

    /// <summary>Results of the BP and CIP interpolation calls (004: BP_*, CIP_*; 001: CheckStatus_BP/CIP).</summary>
    public enum Nmc_Status : int
    {
        N8000P_BP_ERROR = 0x101,
        N8000P_BP_OK = 0x102,
        N8000P_BP_ERROR_INVALID_PARAM = 0x111,
        N8000P_BP_ERROR_ALREADY_EXEC = 0x112,
        N8000P_BP_ERROR_CREATE_THREAD = 0x113,
        N8000P_BP_ERROR_NOMEM = 0x114,
        N8000P_BP_ERR_IP_STOP = 0x121,
        N8000P_BP_ERROR_STOP = 0x122,   // stopped by the user
        N8000P_BP_ERR_ANYERR = 0x123,

        N8000P_CIP_ERROR = 0x201,
        N8000P_CIP_OK = 0x202,
        N8000P_CIP_ERROR_INVALID_PARAM = 0x211,
        N8000P_CIP_ERROR_ALREADY_EXEC = 0x212,
        N8000P_CIP_ERROR_CREATE_THREAD = 0x213,
        N8000P_CIP_ERROR_NOMEM = 0x214,
        N8000P_CIP_ERROR_INVALID_COMMAND = 0x215,
        N8000P_CIP_ERR_CIP_STOP = 0x221,
        N8000P_CIP_ERROR_STOP = 0x222,  // stopped by the user
        N8000P_CIP_ERR_ANYERR = 0x223,
    }

    /// <summary>Register numbers for Nmc_InPort / Nmc_OutPort (004: MCX_WR0-7, MCX_RR0-7); no caller names one.</summary>
    public enum REG_MCX : int
    {
    }

    /// <summary>IC numbers on a board.</summary>
    public enum IC_NO : int
    {
        IC1 = 0,
        IC2 = 1,
    }

    /// <summary>WR1 (mode register 1) bits; passed as int data.</summary>
    public static class MR1
    {
        public const int BIT15 = 0x8000;    // drive-end interrupt enable
    }

    /// <summary>IC type of a board (the samples' board tables: MC8043P 1, MC8080P/MC8082P 0).</summary>
    public enum eIC_NAME : int
    {
        MC8100 = 0,
        MC8100LA = 1,
    }
}
