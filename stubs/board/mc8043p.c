/* Stand-in for the board driver MC8043P.dll (calls carry board No and axis bits, no IC): the
 * functions the parts call, with the declared types, answered by the board model in model.c on
 * IC 0. */
#include "model.h"

#define SETP(name, p) EXPORT void name(int no, int ax, int v) { m_setpar(no, 0, ax, p, v); }
#define WREG(n) EXPORT void Nmc_WriteReg##n(int no, int ax, int v) { m_wreg(no, 0, n, ax, v); }
#define WREGIC(n) EXPORT void Nmc_WriteReg##n(int no, int v) { m_wreg(no, 0, n, 0, v); }

EXPORT int OpenMC8043P(int no) { return m_open(no); }
EXPORT int CloseMC8043P(int no) { return m_close(no); }
EXPORT int CloseAllMC8043P(void) { for (int i = 0; i < NB; i++) m_close(i); return 1; }
EXPORT void Nmc_Reset(int no) { m_reset(no, 0); }
EXPORT void Nmc_Command(int no, int ax, int cmd) { m_command(no, 0, ax, cmd); }

WREG(1) WREG(2) WREG(3) WREGIC(4) WREGIC(5) WREGIC(6) WREGIC(7)
EXPORT int Nmc_ReadReg0(int no) { return m_rreg(no, 0, 0, 0); }
EXPORT int Nmc_ReadReg1(int no, int ax) { return m_rreg(no, 0, 1, ax); }
EXPORT int Nmc_ReadReg2(int no, int ax) { return m_rreg(no, 0, 2, ax); }
EXPORT int Nmc_ReadReg4(int no) { return m_rreg(no, 0, 4, 0); }
EXPORT int Nmc_ReadReg5(int no) { return m_rreg(no, 0, 5, 0); }

SETP(Nmc_Range, P_RANGE) SETP(Nmc_Jerk, P_JERK) SETP(Nmc_Acc, P_ACC) SETP(Nmc_Dec, P_DEC)
SETP(Nmc_StartSpd, P_SV) SETP(Nmc_Speed, P_V) SETP(Nmc_CompP, P_COMPP) SETP(Nmc_CompM, P_COMPM)
SETP(Nmc_AccOfst, P_ACCOFST) SETP(Nmc_HomeSpd, P_HV)
EXPORT void Nmc_Pulse(int no, int ax, int v) { m_settp(no, 0, ax, v); }
EXPORT void Nmc_Pulse_VB(int no, int ax, double v) { m_settp(no, 0, ax, (long long)v); }
EXPORT void Nmc_Lp(int no, int ax, int v) { m_setlp(no, 0, ax, v); }
EXPORT void Nmc_Ep(int no, int ax, int v) { m_setep(no, 0, ax, v); }
EXPORT void Nmc_ExpMode(int no, int ax, int em6, int em7) { m_setpar(no, 0, ax, P_EM6, em6); m_setpar(no, 0, ax, P_EM7, em7); }
EXPORT void Nmc_SyncMode(int no, int ax, int sm6, int sm7) { m_setpar(no, 0, ax, P_SM6, sm6); m_setpar(no, 0, ax, P_SM7, sm7); }

EXPORT int Nmc_ReadLp(int no, int ax) { return m_readlp(no, 0, ax); }
EXPORT int Nmc_ReadEp(int no, int ax) { return m_readep(no, 0, ax); }
EXPORT int Nmc_ReadSpeed(int no, int ax) { return m_readspeed(no, 0, ax); }
EXPORT int Nmc_ReadSyncBuff(int no, int ax) { return m_readsyncbuf(no, 0, ax); }
EXPORT int Nmc_GetDriveStatus(int no, int ax) { return m_drivestatus(no, 0, ax); }
EXPORT int Nmc_GetCNextStatus(int no) { return m_icget(no, 0, I_CNEXT); }
EXPORT int Nmc_GetBpSc(int no) { return m_rreg(no, 0, 0, 0) >> 13 & 3; }

EXPORT int Nmc_2BPExec(int no, const short *d, int n, int ipax, int cont) { (void)cont; return m_bp(NO_HWND, no, 0, d, 2, n, ipax); }
EXPORT int Nmc_3BPExec(int no, const short *d, int n, int ipax, int cont) { (void)cont; return m_bp(NO_HWND, no, 0, d, 3, n, ipax); }
EXPORT int Nmc_2BPExec_BG(int hwnd, int no, const short *d, int n, int ipax, int cont) { (void)cont; return m_bp(hwnd, no, 0, d, 2, n, ipax); }
EXPORT int Nmc_3BPExec_BG(int hwnd, int no, const short *d, int n, int ipax, int cont) { (void)cont; return m_bp(hwnd, no, 0, d, 3, n, ipax); }
EXPORT int Nmc_2CIPExec(int no, const void *d, int n, int ipax, int spd, int cont) { (void)cont; return m_cip(NO_HWND, no, 0, d, 2, n, ipax, spd); }
EXPORT int Nmc_3CIPExec(int no, const void *d, int n, int ipax, int spd, int cont) { (void)cont; return m_cip(NO_HWND, no, 0, d, 3, n, ipax, spd); }
EXPORT int Nmc_2CIPExec_BG(int hwnd, int no, const void *d, int n, int ipax, int spd, int cont) { (void)cont; return m_cip(hwnd, no, 0, d, 2, n, ipax, spd); }
EXPORT int Nmc_3CIPExec_BG(int hwnd, int no, const void *d, int n, int ipax, int spd, int cont) { (void)cont; return m_cip(hwnd, no, 0, d, 3, n, ipax, spd); }
EXPORT int Nmc_IPStop(int no) { return m_ipstop(no, 0); }
