/* Stand-in for the motion-control board drivers (MC8000P.dll, MC8043P.dll): a plain model of the
 * boards shared by both libraries. It keeps per board and IC the registers and parameters the
 * program writes and moves the position counters over time at the set speed. */
#ifndef MODEL_H
#define MODEL_H

#define EXPORT __attribute__((visibility("default")))

enum { P_RANGE, P_JERK, P_ACC, P_DEC, P_SV, P_V, P_CENTER, P_COMPP, P_COMPM, P_ACCOFST, P_HV,
       P_EM6, P_EM7, P_SM6, P_SM7, P_HM, NP };

typedef struct { unsigned short dir; int speed, cx, cy, ex, ey, mz, mu; unsigned short num;
                 int value, cxiv, lmdf; unsigned short vcnst; } DataHl;

int m_open(int no);
int m_close(int no);
int m_boardinfo(int no, unsigned short *id);
void m_reset(int no, int ic);
void m_setpar(int no, int ic, int axes, int p, int v);
void m_settp(int no, int ic, int axes, long long v);
void m_setlp(int no, int ic, int axes, int v);
void m_setep(int no, int ic, int axes, int v);
void m_wreg(int no, int ic, int reg, int axes, int v);
int m_rreg(int no, int ic, int reg, int axes);
int m_readlp(int no, int ic, int axes);
int m_readep(int no, int ic, int axes);
int m_readspeed(int no, int ic, int axes);
int m_readsyncbuf(int no, int ic, int axes);
int m_drivestatus(int no, int ic, int axes);
void m_command(int no, int ic, int axes, int cmd);
void m_command_ip(int no, int ic, int cmd);
void m_icset(int no, int ic, int what, int v);
int m_icget(int no, int ic, int what);
int m_bp(int hwnd, int no, int ic, const short *d, int nax, int cnt, int ipaxis);
int m_cip(int hwnd, int no, int ic, const void *d, int nax, int cnt, int ipaxis, int spdchg);
int m_hlexec(int no, int ic, const DataHl *h);
int m_ipstop(int no, int ic);
int m_setevent(int no, void (*cb)(int), int param);
int m_readevent(int no, int ic, int *x, int *y, int *z, int *u);
void m_outport(int no, int adr, int v);
int m_inport(int no, int adr);

/* m_icset / m_icget items */
enum { I_IPMODE, I_HLNUM, I_HLV, I_CHLN, I_CNEXT };
#define NO_HWND (-1)
#define NB 16 /* boards */

#endif
