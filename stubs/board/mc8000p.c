/* Stand-in for the board driver MC8000P.dll (calls carry board No, IC No and axis bits): the
 * functions the parts call, with the declared types, answered by the board model in model.c. */
#include "model.h"

#define SETP(name, p) EXPORT void name(int no, int ic, int ax, int v) { m_setpar(no, ic, ax, p, v); }
#define WREG(n) EXPORT void Nmc_WriteReg##n(int no, int ic, int ax, int v) { m_wreg(no, ic, n, ax, v); }
#define WREGIC(n) EXPORT void Nmc_WriteReg##n(int no, int ic, int v) { m_wreg(no, ic, n, 0, v); }

EXPORT int Nmc_Open(int no, int intrpt) { (void)intrpt; return m_open(no); }
EXPORT int Nmc_Close(int no) { return m_close(no); }
EXPORT int Nmc_CloseAll(void) { for (int i = 0; i < NB; i++) m_close(i); return 1; }
EXPORT int Nmc_GetBoardInfo(int no, unsigned short *id) { return m_boardinfo(no, id); }
EXPORT void Nmc_OutPort(int no, int adr, int v) { m_outport(no, adr, v); }
EXPORT int Nmc_InPort(int no, int adr) { return m_inport(no, adr); }
EXPORT void Nmc_Reset(int no, int ic) { m_reset(no, ic); }
EXPORT void Nmc_Command(int no, int ic, int ax, int cmd) { m_command(no, ic, ax, cmd); }
EXPORT void Nmc_Command_IP(int no, int ic, int cmd) { m_command_ip(no, ic, cmd); }

WREG(1) WREG(2) WREG(3) WREGIC(4) WREGIC(5) WREGIC(6) WREGIC(7)
EXPORT int Nmc_ReadReg0(int no, int ic) { return m_rreg(no, ic, 0, 0); }
EXPORT int Nmc_ReadReg1(int no, int ic, int ax) { return m_rreg(no, ic, 1, ax); }
EXPORT int Nmc_ReadReg2(int no, int ic, int ax) { return m_rreg(no, ic, 2, ax); }
EXPORT int Nmc_ReadReg3P(int no, int ic, int ax, int page) { (void)page; return m_rreg(no, ic, 3, ax); }
EXPORT int Nmc_ReadReg4(int no, int ic) { return m_rreg(no, ic, 4, 0); }
EXPORT int Nmc_ReadReg5(int no, int ic) { return m_rreg(no, ic, 5, 0); }

SETP(Nmc_Range, P_RANGE) SETP(Nmc_Jerk, P_JERK) SETP(Nmc_Acc, P_ACC) SETP(Nmc_Dec, P_DEC)
SETP(Nmc_StartSpd, P_SV) SETP(Nmc_Speed, P_V) SETP(Nmc_Center, P_CENTER) SETP(Nmc_CompP, P_COMPP)
SETP(Nmc_CompM, P_COMPM) SETP(Nmc_AccOfst, P_ACCOFST) SETP(Nmc_HomeSpd, P_HV) SETP(Nmc_HomeMode, P_HM)
EXPORT void Nmc_Pulse(int no, int ic, int ax, int v) { m_settp(no, ic, ax, v); }
EXPORT void Nmc_Pulse_VB(int no, int ic, int ax, double v) { m_settp(no, ic, ax, (long long)v); }
EXPORT void Nmc_Lp(int no, int ic, int ax, int v) { m_setlp(no, ic, ax, v); }
EXPORT void Nmc_Ep(int no, int ic, int ax, int v) { m_setep(no, ic, ax, v); }
EXPORT void Nmc_ExpMode(int no, int ic, int ax, int em6, int em7) { m_setpar(no, ic, ax, P_EM6, em6); m_setpar(no, ic, ax, P_EM7, em7); }
EXPORT void Nmc_SyncMode(int no, int ic, int ax, int sm6, int sm7) { m_setpar(no, ic, ax, P_SM6, sm6); m_setpar(no, ic, ax, P_SM7, sm7); }
EXPORT void Nmc_HLNumber(int no, int ic, int v) { m_icset(no, ic, I_HLNUM, v); }
EXPORT void Nmc_IPMode(int no, int ic, int v) { m_icset(no, ic, I_IPMODE, v); }

EXPORT int Nmc_ReadLp(int no, int ic, int ax) { return m_readlp(no, ic, ax); }
EXPORT int Nmc_ReadEp(int no, int ic, int ax) { return m_readep(no, ic, ax); }
EXPORT int Nmc_ReadSpeed(int no, int ic, int ax) { return m_readspeed(no, ic, ax); }
EXPORT int Nmc_ReadSyncBuff(int no, int ic, int ax) { return m_readsyncbuf(no, ic, ax); }
EXPORT int Nmc_ReadCHLN(int no, int ic) { return m_icget(no, ic, I_CHLN); }
EXPORT int Nmc_ReadHLV(int no, int ic) { return m_icget(no, ic, I_HLV); }
EXPORT int Nmc_GetDriveStatus(int no, int ic, int ax) { return m_drivestatus(no, ic, ax); }
EXPORT int Nmc_GetCNextStatus(int no, int ic) { return m_icget(no, ic, I_CNEXT); }
EXPORT int Nmc_GetBpSc(int no, int ic) { return m_rreg(no, ic, 0, 0) >> 13 & 3; }

EXPORT int Nmc_SetEvent(int no, void (*cb)(int), int param) { return m_setevent(no, cb, param); }
EXPORT int Nmc_ReadEvent(int no, int ic, int *x, int *y, int *z, int *u) { return m_readevent(no, ic, x, y, z, u); }

EXPORT int Nmc_2BPExec(int no, int ic, const short *d, int n, int ipax, int cont) { (void)cont; return m_bp(NO_HWND, no, ic, d, 2, n, ipax); }
EXPORT int Nmc_3BPExec(int no, int ic, const short *d, int n, int ipax, int cont) { (void)cont; return m_bp(NO_HWND, no, ic, d, 3, n, ipax); }
EXPORT int Nmc_2BPExec_BG(int hwnd, int no, int ic, const short *d, int n, int ipax, int cont) { (void)cont; return m_bp(hwnd, no, ic, d, 2, n, ipax); }
EXPORT int Nmc_3BPExec_BG(int hwnd, int no, int ic, const short *d, int n, int ipax, int cont) { (void)cont; return m_bp(hwnd, no, ic, d, 3, n, ipax); }
EXPORT int Nmc_2CIPExec(int no, int ic, const void *d, int n, int ipax, int spd, int cont) { (void)cont; return m_cip(NO_HWND, no, ic, d, 2, n, ipax, spd); }
EXPORT int Nmc_3CIPExec(int no, int ic, const void *d, int n, int ipax, int spd, int cont) { (void)cont; return m_cip(NO_HWND, no, ic, d, 3, n, ipax, spd); }
EXPORT int Nmc_2CIPExec_BG(int hwnd, int no, int ic, const void *d, int n, int ipax, int spd, int cont) { (void)cont; return m_cip(hwnd, no, ic, d, 2, n, ipax, spd); }
EXPORT int Nmc_3CIPExec_BG(int hwnd, int no, int ic, const void *d, int n, int ipax, int spd, int cont) { (void)cont; return m_cip(hwnd, no, ic, d, 3, n, ipax, spd); }
EXPORT int Nmc_HLExec(int no, int ic, const DataHl *h) { return m_hlexec(no, ic, h); }
EXPORT int Nmc_IPStop(int no, int ic) { return m_ipstop(no, ic); }
/* the _BG messages carry board and IC in wParam as No << 8 | IcNo */
EXPORT void Nmc_IPGetMsgNo(int wparam, int *no, int *ic) { *no = wparam >> 8; *ic = wparam & 0xFF; }
