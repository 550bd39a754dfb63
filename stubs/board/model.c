/* Stand-in for the motion-control board drivers (MC8000P.dll, MC8043P.dll): no device is driven.
 * Per board and IC the written registers and parameters are kept and read back; drives and
 * interpolations move the position counters over time at the set speed, computed from a monotonic
 * clock at each read. Worker threads only wait for ends to post _BG messages and call SetEvent
 * callbacks. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <limits.h>
#include <math.h>
#include <pthread.h>
#include <stdint.h>
#include <stdlib.h>
#include <string.h>
#include <time.h>
#include <unistd.h>
#include "model.h"

#define TWO_PI (2 * M_PI)
#define EACH(axes) for (int k = 0; k < 4; k++) if ((axes) >> k & 1)

typedef struct { double d[4], cx, cy, r, a0, sw, dur; int ai, aj, arc, v; } Seg;
typedef struct {
    int par[NP], wr[4], pos, epoff, rr3, mv, dir, home, gen, v, sb, fired;   /* mv: 0 idle, 1 fixed, 2 continuous, 3 path */
    long long tp, dist;
    double t0, pps;
} Ax;
typedef struct {
    Ax a[4];
    int wr[8], ipmode, hlnum, hlv, chln, prun, pend, pgen;
    Seg *seg;
    int nseg;
    double t0;
} Ic;
typedef struct { int open, id, nic, port[256], cbp; void (*cb)(int); Ic ic[2]; } Board;

static Board bd[NB];
static int gens;   /* numbers each drive and path, also across opens, for the waiting threads */
static pthread_mutex_t mu = PTHREAD_MUTEX_INITIALIZER;

static double now(void)
{
    struct timespec t;
    clock_gettime(CLOCK_MONOTONIC, &t);
    return t.tv_sec + t.tv_nsec / 1e9;
}

static long envnum(const char *name, long def)
{
    const char *s = getenv(name);
    return s && *s ? strtol(s, NULL, 0) : def;
}

static Board *board(int no) { return no >= 0 && no < NB && bd[no].open ? &bd[no] : NULL; }
static Ic *icp(int no, int ic) { Board *b = board(no); return b && ic >= 0 && ic < b->nic ? &b->ic[ic] : NULL; }
static int fam500(int no) { return bd[no].id == 0xA808 || bd[no].id == 0xA809; }

/* pulses per second from a speed value: MC8500P boards take pps directly, the others V * 8M / R */
static double pps(int no, Ax *a, int v)
{
    double r = a->par[P_RANGE] > 0 ? a->par[P_RANGE] : 8e6, p = fam500(no) ? v : v * 8e6 / r;
    return p < 1 ? 1 : p;
}

static void free_ic(Ic *c) { free(c->seg); memset(c, 0, sizeof *c); }

/* the other IC of a two-IC board */
static Ic *other(Ic *c)
{
    for (int n = 0; n < NB; n++)
        for (int i = 0; i < 2 && bd[n].nic == 2; i++) if (c == &bd[n].ic[i]) return &bd[n].ic[1 - i];
    return NULL;
}

/* the chip that leads c: c's IPMode carries IP_SUB (0x400), the other chip's IP_MAIN (0x200) */
static Ic *leader(Ic *c)
{
    Ic *o = (c->ipmode & 0x600) == 0x400 ? other(c) : NULL;
    return o && o->ipmode & 0x200 ? o : NULL;
}

static double total(Ic *c) { double d = 0; for (int i = 0; i < c->nseg; i++) d += c->seg[i].dur; return d; }

/* time into c's path at time t: a led chip has done the same share of its path as its leader,
 * and nothing before the leader starts */
static double elapsed(Ic *c, double t)
{
    Ic *m = leader(c);
    return !m ? t - c->t0 : m->prun ? (t - m->t0) / total(m) * total(c) : 0;
}

/* the speed of the segment running at elapsed time el */
static int path_v(Ic *c, double el)
{
    int i = 0;
    for (double acc = c->seg[0].dur; i < c->nseg - 1 && el >= acc; acc += c->seg[++i].dur) ;
    return c->seg[i].v;
}

/* axis offsets of the running path at elapsed time el; returns 1 when the path is over */
static int path_at(Ic *c, double el, double off[4], int *chln)
{
    double acc = 0;
    memset(off, 0, 4 * sizeof *off);
    for (int i = 0; i < c->nseg; i++) {
        Seg *s = &c->seg[i];
        if (el < acc + s->dur) {
            double f = (el - acc) / s->dur;
            for (int k = 0; k < 4; k++) off[k] += s->d[k] * f;
            if (s->arc) {
                off[s->ai] += s->cx + s->r * cos(s->a0 + s->sw * f) - s->d[s->ai] * f;
                off[s->aj] += s->cy + s->r * sin(s->a0 + s->sw * f) - s->d[s->aj] * f;
                *chln = (int)(fabs(s->sw * f) / TWO_PI);
            }
            return 0;
        }
        for (int k = 0; k < 4; k++) off[k] += s->d[k];
        if (s->arc) *chln = (int)(fabs(s->sw) / TWO_PI + 1e-9);
        acc += s->dur;
    }
    return 1;
}

static void end_axis(Ax *a)
{
    a->mv = 0;
    if (a->wr[1] & 0x8000) a->rr3 |= 0x8000;   /* drive-end interrupt enabled: report it */
}

/* ends the path at time t with result pend (0x02 end, 0x21 stop, 0x22 user stop), and the path
 * of the chip it leads */
static void path_end(Ic *c, double t, int pend)
{
    double off[4];
    Ic *o = other(c);
    if (o && o->prun && leader(o) == c) path_end(o, t, pend);
    path_at(c, elapsed(c, t), off, &c->chln);
    for (int k = 0; k < 4; k++)
        if (c->a[k].mv == 3) { c->a[k].pos += lround(off[k]); end_axis(&c->a[k]); }
    c->prun = 0;
    c->pend = pend;
}

static long long travelled(Ax *a, double t)
{
    long long n = (long long)((t - a->t0) * a->pps + 1e-6);
    return a->mv == 1 && n > a->dist ? a->dist : n;
}

static void stop_axis(Ax *a, double t)
{
    if (a->mv == 1 || a->mv == 2) { a->pos += a->dir * travelled(a, t); end_axis(a); }
}

/* the position of axis k at time t */
static int axpos_at(Ic *c, int k, double t)
{
    Ax *a = &c->a[k];
    double off[4];
    int chln;
    if (a->mv == 3) { path_at(c, elapsed(c, t), off, &chln); return a->pos + (int)lround(off[k]); }
    return a->mv ? a->pos + (int)(a->dir * travelled(a, t)) : a->pos;
}

static int axpos(Ic *c, int k) { return axpos_at(c, k, now()); }

static void drive(int no, Ic *c, int k, int dir, long long dist, int home, double t);

/* sync events of a drive (SM6): the end of a fixed drive, CompP passed going up (bit 0), CompM
 * passed going down (bit 2) */
enum { E_END = 1, E_UP = 2, E_DOWN = 4 };

/* the time of the axis' next event, and which it is */
static double next_event(Ax *a, int *what)
{
    long long n = a->mv == 1 ? a->dist : LLONG_MAX, m;
    *what = a->mv == 1 ? E_END : 0;
    if (a->mv != 1 && a->mv != 2) return HUGE_VAL;
    if (a->dir > 0 && a->par[P_SM6] & 1 && !(a->fired & E_UP) && a->pos < a->par[P_COMPP]
        && (m = (long long)a->par[P_COMPP] - a->pos) <= n) { n = m; *what = E_UP; }
    if (a->dir < 0 && a->par[P_SM6] & 4 && !(a->fired & E_DOWN) && a->pos >= a->par[P_COMPM]
        && (m = (long long)a->pos - a->par[P_COMPM] + 1) <= n) { n = m; *what = E_DOWN; }
    return *what ? a->t0 + n / a->pps : HUGE_VAL;
}

/* the axis src is activated at time t: it runs its SM7 action, and with SM6 bit 13 or 14 the
 * other axes of the IC run theirs (bit 0/1: fixed drive +/-, 4: decelerating stop, 6: save the
 * position in the sync buffer, 10: the pulse count becomes WR7:WR6) */
static void activate(int no, Ic *c, int src, double t)
{
    EACH(c->a[src].par[P_SM6] & 0x6000 ? 15 : 1 << src) {
        Ax *a = &c->a[k];
        int sm7 = a->par[P_SM7];
        if (sm7 & 0x400) a->tp = (unsigned)c->wr[7] << 16 | (c->wr[6] & 0xFFFF);
        if (sm7 & 0x40) a->sb = axpos_at(c, k, t);
        if (sm7 & 0x10) stop_axis(a, t);
        if (sm7 & 3) drive(no, c, k, sm7 & 1 ? 1 : -1, (uint32_t)a->tp, 0, t);
    }
}

/* brings the IC's counters up to now: runs the events of its drives in their order, ends
 * finished paths */
static void update(int no, Ic *c)
{
    double t = now(), off[4], te, e;
    for (;;) {
        int k0 = 0, what = 0, w;
        te = HUGE_VAL;
        for (int k = 0; k < 4; k++) if ((e = next_event(&c->a[k], &w)) < te) { te = e; k0 = k; what = w; }
        if (te > t) break;
        Ax *a = &c->a[k0];
        if (what == E_END) {
            a->pos += a->dir * a->dist;
            if (a->home) { a->pos = 0; a->epoff = 0; a->home = 0; }
            end_axis(a);
            if (a->dist > 0 && a->par[P_SM6] & 0x20) activate(no, c, k0, te);   /* SM6 bit 5: drive end */
        } else {
            a->fired |= what;
            activate(no, c, k0, te);
        }
    }
    if (c->prun && path_at(c, elapsed(c, t), off, &c->chln)) path_end(c, t, 0x02);
}

static int first(int axes) { for (int k = 0; k < 4; k++) if (axes >> k & 1) return k; return 0; }

#define LOCKED_IC(no, ic, fail) Ic *c; pthread_mutex_lock(&mu); \
    if (!(c = icp(no, ic))) { pthread_mutex_unlock(&mu); return fail; } update(no, c)
#define UNLOCK(v) do { pthread_mutex_unlock(&mu); return v; } while (0)

/* the device ID from MCX_BOARD_ID (default MC8043P); MC8080P, MC8082P and MC8581P have two ICs */
static void setid(Board *b)
{
    b->id = (int)(envnum("MCX_BOARD_ID", 0xA0A2) & 0xFFFF);
    b->nic = b->id == 0xA07D || b->id == 0xA0D0 || b->id == 0xA809 ? 2 : 1;
}

/* opening resets the board to its power-on state; boards 0 .. MCX_BOARDS-1 are present */
int m_open(int no)
{
    if (no < 0 || no >= NB || no >= envnum("MCX_BOARDS", 1)) return 0;
    pthread_mutex_lock(&mu);
    Board *b = &bd[no];
    for (int i = 0; i < 2; i++) free_ic(&b->ic[i]);
    memset(b, 0, sizeof *b);
    b->open = 1;
    setid(b);
    UNLOCK(1);
}

int m_close(int no)
{
    pthread_mutex_lock(&mu);
    Board *b = board(no);
    if (b) for (int i = 0; i < 2; i++) { Ic *c = &b->ic[i]; if (c->prun) path_end(c, now(), 0x21); }
    if (b) b->open = 0;
    UNLOCK(b != NULL);
}

int m_boardinfo(int no, unsigned short *id)
{
    long n = envnum("MCX_BOARDS", 1);
    pthread_mutex_lock(&mu);
    Board *b = no < n ? board(no) : NULL;
    if (b) { setid(b); *id = (unsigned short)b->id; }
    UNLOCK(b != NULL);
}

void m_reset(int no, int ic)
{
    LOCKED_IC(no, ic, );
    free_ic(c);
    UNLOCK();
}

void m_setpar(int no, int ic, int axes, int p, int v) { LOCKED_IC(no, ic, ); EACH(axes) c->a[k].par[p] = v; UNLOCK(); }
void m_settp(int no, int ic, int axes, long long v) { LOCKED_IC(no, ic, ); EACH(axes) c->a[k].tp = v; UNLOCK(); }
void m_setlp(int no, int ic, int axes, int v) { LOCKED_IC(no, ic, ); EACH(axes) c->a[k].pos += v - axpos(c, k); UNLOCK(); }
void m_setep(int no, int ic, int axes, int v) { LOCKED_IC(no, ic, ); EACH(axes) c->a[k].epoff = v - axpos(c, k); UNLOCK(); }

void m_wreg(int no, int ic, int reg, int axes, int v)
{
    LOCKED_IC(no, ic, );
    if (reg >= 1 && reg <= 3) {
        EACH(axes) c->a[k].wr[reg] = v;
    } else if (reg >= 0 && reg < 8) c->wr[reg] = v;
    UNLOCK();
}

int m_rreg(int no, int ic, int reg, int axes)
{
    LOCKED_IC(no, ic, 0);
    Ax *a = &c->a[first(axes)];
    int v = 0, lp = axpos(c, first(axes));
    if (reg == 0) {
        for (int k = 0; k < 4; k++) if (c->a[k].mv) v |= 1 << k;
        if (c->prun) v |= 0x300;   /* interpolating, ready for the next segment */
    } else if (reg == 1) v = (lp >= a->par[P_COMPP]) | (lp < a->par[P_COMPM]) << 1;
    else if (reg == 3) v = a->rr3;
    else if (reg == 6 || reg == 7) v = c->wr[reg];
    UNLOCK(v);
}

int m_readlp(int no, int ic, int axes) { LOCKED_IC(no, ic, 0); UNLOCK(axpos(c, first(axes))); }
int m_readep(int no, int ic, int axes) { LOCKED_IC(no, ic, 0); UNLOCK(axpos(c, first(axes)) + c->a[first(axes)].epoff); }
int m_readspeed(int no, int ic, int axes) { LOCKED_IC(no, ic, 0); Ax *a = &c->a[first(axes)]; UNLOCK(a->mv == 3 ? path_v(c, elapsed(c, now())) : a->mv ? a->v : 0); }
int m_readsyncbuf(int no, int ic, int axes) { LOCKED_IC(no, ic, 0); UNLOCK(c->a[first(axes)].sb); }

int m_drivestatus(int no, int ic, int axes)
{
    LOCKED_IC(no, ic, 0);
    int v = 0;
    EACH(axes) if (c->a[k].mv) v |= 1 << k;
    UNLOCK(v);
}

/* ---- worker threads: SetEvent callbacks and _BG messages ---- */

typedef struct { int no, ic, k, gen, hwnd, msg, base; void *dom; } Wait;

static int waiting(Wait *w)
{
    pthread_mutex_lock(&mu);
    Ic *c = icp(w->no, w->ic);
    int busy = 0;
    if (c) {
        update(w->no, c);
        busy = w->k >= 0 ? c->a[w->k].mv && c->a[w->k].gen == w->gen : c->prun && c->pgen == w->gen;
    }
    pthread_mutex_unlock(&mu);
    return busy;
}

#define SYM(r, n, a) r (*n) a = (r (*) a)dlsym(RTLD_DEFAULT, #n)

/* the Mono application domain of the calling thread, where its windows live */
static void *domain(void)
{
    SYM(void *, mono_domain_get, (void));
    return mono_domain_get ? mono_domain_get() : NULL;
}

/* posts to a window of Mono's System.Windows.Forms from a thread attached to the domain dom of
 * the _BG caller: its internal XplatUI.SendMessage, called from another thread than the window's,
 * queues the call of the window procedure and returns at once (XplatUI.PostMessage was seen to
 * deliver one message over and over to a form that shows a box for it) */
static void post(void *dom, int hwnd, int msg, intptr_t wp, intptr_t lp)
{
    SYM(void *, mono_thread_attach, (void *));
    SYM(void, mono_thread_detach, (void *));
    SYM(void *, mono_image_loaded, (const char *));
    SYM(void *, mono_class_from_name, (void *, const char *, const char *));
    SYM(void *, mono_class_get_method_from_name, (void *, const char *, int));
    SYM(void *, mono_runtime_invoke, (void *, void *, void **, void **));
    if (!dom || !mono_runtime_invoke || !mono_image_loaded) return;
    void *th = mono_thread_attach(dom), *img = mono_image_loaded("System.Windows.Forms");
    void *cls = img ? mono_class_from_name(img, "System.Windows.Forms", "XplatUI") : NULL;
    void *m = cls ? mono_class_get_method_from_name(cls, "SendMessage", 4) : NULL;
    intptr_t h = hwnd;
    int32_t ms = msg;
    void *args[] = { &h, &ms, &wp, &lp }, *exc = NULL;
    if (m) mono_runtime_invoke(m, NULL, args, &exc);
    mono_thread_detach(th);
}

static void *waiter(void *p)
{
    Wait *w = p;
    while (waiting(w)) usleep(2000);
    if (w->k >= 0) {
        pthread_mutex_lock(&mu);
        void (*cb)(int) = bd[w->no].cb;
        int prm = bd[w->no].cbp;
        pthread_mutex_unlock(&mu);
        if (cb) cb(prm);
    } else {
        pthread_mutex_lock(&mu);
        Ic *c = icp(w->no, w->ic);
        int code = w->base + (c && c->pgen == w->gen ? c->pend : 0x21);
        pthread_mutex_unlock(&mu);
        post(w->dom, w->hwnd, w->msg, w->no << 8 | w->ic, code);
    }
    free(w);
    return NULL;
}

static void spawn(Wait w)
{
    pthread_t t;
    Wait *p = malloc(sizeof *p);
    *p = w;
    if (pthread_create(&t, NULL, waiter, p) == 0) pthread_detach(t); else free(p);
}

/* ---- drives ---- */

static void drive(int no, Ic *c, int k, int dir, long long dist, int home, double t)
{
    Ax *a = &c->a[k];
    if (a->mv == 3) return;
    stop_axis(a, t);
    a->mv = dist < 0 ? 2 : 1;
    a->dir = dir;
    a->dist = dist;
    a->home = home;
    a->fired = 0;
    a->gen = ++gens;
    a->v = a->par[P_V];
    a->t0 = t;
    a->pps = pps(no, a, a->v);
}

/* drive commands of both sets: MC8000P 0x20-0x27 and 0x62 (pulse counts unsigned 32-bit),
 * MC8500P 0x50-0x57 and 0x5A (signed) */
void m_command(int no, int ic, int axes, int cmd)
{
    LOCKED_IC(no, ic, );
    double t = now();
    c->wr[0] = cmd;
    EACH(axes) {
        Ax *a = &c->a[k];
        long long tp = a->tp, n = llabs(tp), u = (uint32_t)tp;
        int s = tp < 0 ? -1 : 1, gen = a->gen, lp = axpos_at(c, k, t);
        switch (cmd) {
        case 0x20: drive(no, c, k, 1, u, 0, t); break;
        case 0x21: drive(no, c, k, -1, u, 0, t); break;
        case 0x50: drive(no, c, k, s, n, 0, t); break;
        case 0x51: drive(no, c, k, -s, n, 0, t); break;
        case 0x54: drive(no, c, k, tp < lp ? -1 : 1, llabs(tp - lp), 0, t); break;
        case 0x22: case 0x52: drive(no, c, k, 1, -1, 0, t); break;
        case 0x23: case 0x53: drive(no, c, k, -1, -1, 0, t); break;
        case 0x62: drive(no, c, k, -1, u, 1, t); break;   /* home search: ends at 0 */
        case 0x5A: drive(no, c, k, -1, n, 1, t); break;
        case 0x26: case 0x27: case 0x56: case 0x57:
            if (a->mv == 3) path_end(c, t, 0x21); else stop_axis(a, t);
            break;
        }
        if (a->gen != gen && (a->wr[1] & 0x8000) && bd[no].cb) spawn((Wait){ no, ic, k, a->gen, 0, 0, 0, NULL });
    }
    UNLOCK();
}

/* ---- interpolation ---- */

static void seg_dur(Seg *s, double path, double p)
{
    for (int k = 0; k < 4; k++)
        if (!(s->arc && (k == s->ai || k == s->aj)) && fabs(s->d[k]) > path) path = fabs(s->d[k]);
    s->dur = (path > 0 ? path : 1) / p;
}

static void seg_line(Seg *s, double p)
{
    double l = 0;
    for (int k = 0; k < 4; k++) l += s->d[k] * s->d[k];
    seg_dur(s, sqrt(l), p);
}

/* arc on axes i, j from the current point to (ex, ey) around the centre (cx, cy), all relative */
static void seg_arc(Seg *s, int i, int j, double cx, double cy, double ex, double ey, int ccw, int turns, double p)
{
    double a1 = atan2(ey - cy, ex - cx), sw;
    s->arc = 1; s->ai = i; s->aj = j; s->cx = cx; s->cy = cy;
    s->d[i] = ex; s->d[j] = ey;
    s->r = hypot(cx, cy);
    s->a0 = atan2(-cy, -cx);
    sw = fmod((ccw ? a1 - s->a0 : s->a0 - a1) + 2 * TWO_PI, TWO_PI) + TWO_PI * turns;
    if (sw < 1e-9) sw = TWO_PI;
    s->sw = ccw ? sw : -sw;
    seg_dur(s, s->r * sw, p);
}

static void path_start(Ic *c, Seg *s, int n, int append)
{
    double t = now();
    if (!(append && c->prun)) {
        free(c->seg);
        c->seg = NULL;
        c->nseg = 0;
        c->t0 = t;
        c->prun = 1;
        c->pend = 0;
        c->pgen = ++gens;
        c->chln = 0;
    }
    c->seg = realloc(c->seg, (c->nseg + n) * sizeof *s);
    memcpy(c->seg + c->nseg, s, n * sizeof *s);
    c->nseg += n;
    for (int i = 0; i < n; i++)
        for (int k = 0; k < 4; k++)
            if ((s[i].d[k] != 0 || (s[i].arc && (k == s[i].ai || k == s[i].aj))) && c->a[k].mv != 3) {
                stop_axis(&c->a[k], t);
                c->a[k].mv = 3;
                c->a[k].gen = ++gens;
            }
}

/* runs a path to its end (hwnd NO_HWND) or returns at once and posts msg when it ends */
static int path_run(int hwnd, int no, int ic, Ic *c, Seg *s, int n, int base, int msg)
{
    path_start(c, s, n, 0);
    free(s);
    Wait w = { no, ic, -1, c->pgen, hwnd, msg, base, domain() };
    if (hwnd != NO_HWND) { spawn(w); UNLOCK(base + 0x01); }
    pthread_mutex_unlock(&mu);
    while (waiting(&w)) usleep(2000);
    pthread_mutex_lock(&mu);
    int code = base + ((c = icp(no, ic)) && c->pgen == w.gen ? c->pend : 0x21);
    UNLOCK(code);
}

static int popc(unsigned short v) { return __builtin_popcount(v); }

int m_bp(int hwnd, int no, int ic, const short *d, int nax, int cnt, int ipaxis)
{
    LOCKED_IC(no, ic, 0x117);
    if (cnt < 1) UNLOCK(0x111);
    if (c->prun) UNLOCK(0x112);
    Ax *a1 = &c->a[ipaxis & 3];
    Seg *s = calloc(cnt, sizeof *s);
    for (int i = 0; i < cnt; i++, d += 2 * nax) {
        for (int j = 0; j < nax; j++) s[i].d[ipaxis >> 2 * j & 3] += popc(d[2 * j]) - popc(d[2 * j + 1]);
        s[i].v = a1->par[P_V];
        s[i].dur = 16 / pps(no, a1, s[i].v);   /* 16 pulse periods per record */
    }
    return path_run(hwnd, no, ic, c, s, cnt, 0x100, 0x401);
}

int m_cip(int hwnd, int no, int ic, const void *d, int nax, int cnt, int ipaxis, int spdchg)
{
    LOCKED_IC(no, ic, 0x217);
    if (cnt < 1) UNLOCK(0x211);
    if (c->prun) UNLOCK(0x212);
    Ax *a1 = &c->a[ipaxis & 3];
    int v = a1->par[P_V], i0 = ipaxis & 3, i1 = ipaxis >> 2 & 3, i2 = ipaxis >> 4 & 3;
    Seg *s = calloc(cnt, sizeof *s);
    for (int i = 0; i < cnt; i++) {
        int sp, cmd = 0x30;
        if (nax == 2) {   /* DATA_2CIP: short Cmd, short Speed, int EndP1, EndP2, Center1, Center2 */
            const short *h = (const short *)((const char *)d + 20 * i);
            const int *e = (const int *)(h + 2);
            cmd = h[0]; sp = h[1];
            if (cmd == 0x32 || cmd == 0x33) seg_arc(&s[i], i0, i1, e[2], e[3], e[0], e[1], cmd == 0x33, 0, 1);
            else { s[i].d[i0] = e[0]; s[i].d[i1] = e[1]; }
        } else {          /* DATA_3CIP: int EndP1, EndP2, EndP3, short Speed */
            const int *e = (const int *)((const char *)d + 16 * i);
            sp = (short)e[3];
            s[i].d[i0] = e[0]; s[i].d[i1] = e[1]; s[i].d[i2] = e[2];
        }
        if (cmd < 0x30 || cmd > 0x33 || cmd == 0x31) { free(s); UNLOCK(0x215); }
        if (spdchg && sp) v = sp;
        double p = pps(no, a1, s[i].v = v);
        if (s[i].arc) s[i].dur /= p; else seg_line(&s[i], p);
    }
    return path_run(hwnd, no, ic, c, s, cnt, 0x200, 0x402);
}

static void helix(int no, Ic *c, Seg *s, int mask, int speed, int cx, int cy, int ex, int ey, int ccw, int turns)
{
    int i = first(mask), j = first(mask & ~(1 << i));
    seg_arc(s, i, j, cx, cy, ex, ey, ccw, turns, 1);
    s->dur /= pps(no, &c->a[i], s->v = speed);
}

int m_hlexec(int no, int ic, const DataHl *h)
{
    LOCKED_IC(no, ic, 0x313);
    if (c->prun) UNLOCK(0x315);
    Seg s = { 0 };
    s.d[2] = h->mz;
    s.d[3] = h->mu;
    helix(no, c, &s, 3, h->speed, h->cx, h->cy, h->ex, h->ey, h->dir == 1, h->num);
    c->hlnum = h->num;
    c->hlv = (int)lround(s.r * fabs(s.sw));
    path_start(c, &s, 1, 0);
    UNLOCK(0x301);
}

/* MC8500P interpolation commands: axes from Nmc_IPMode, end points from the pulses (relative) */
void m_command_ip(int no, int ic, int cmd)
{
    LOCKED_IC(no, ic, );
    int mask = c->ipmode & 15, k0 = first(mask), v = c->a[k0].par[P_V];
    Seg s = { 0 };
    EACH(mask) s.d[k] = c->a[k].tp;
    c->wr[0] = cmd;
    if (cmd >= 0x60 && cmd <= 0x63) seg_line(&s, pps(no, &c->a[k0], s.v = v));
    else if (cmd >= 0x64 && cmd <= 0x6C) {
        int i = k0, j = first(mask & ~(1 << i));
        EACH(mask) if (k != i && k != j && cmd < 0x69) s.d[k] = 0;
        helix(no, c, &s, mask, v, c->a[i].par[P_CENTER], c->a[j].par[P_CENTER], c->a[i].tp, c->a[j].tp,
              cmd == 0x65 || cmd == 0x6A || cmd == 0x6C, cmd >= 0x69 ? c->hlnum : 0);
        if (cmd >= 0x6B) { c->hlv = (int)lround(s.r * fabs(s.sw)); UNLOCK(); }   /* helical pre-calculation */
    } else UNLOCK();
    path_start(c, &s, 1, 1);
    UNLOCK();
}

int m_ipstop(int no, int ic)
{
    LOCKED_IC(no, ic, 0);
    if (c->prun) path_end(c, now(), 0x22);
    UNLOCK(1);
}

void m_icset(int no, int ic, int what, int v)
{
    LOCKED_IC(no, ic, );
    if (what == I_IPMODE) c->ipmode = v;
    else if (what == I_HLNUM) c->hlnum = v;
    UNLOCK();
}

int m_icget(int no, int ic, int what)
{
    LOCKED_IC(no, ic, 0);
    UNLOCK(what == I_HLV ? c->hlv : what == I_CHLN ? c->chln : what == I_CNEXT ? c->prun : 0);
}

int m_setevent(int no, void (*cb)(int), int param)
{
    pthread_mutex_lock(&mu);
    Board *b = board(no);
    if (b) { b->cb = cb; b->cbp = param; }
    UNLOCK(b != NULL);
}

int m_readevent(int no, int ic, int *x, int *y, int *z, int *u)
{
    LOCKED_IC(no, ic, 0);
    int *out[] = { x, y, z, u };
    for (int k = 0; k < 4; k++) { *out[k] = c->a[k].rr3; c->a[k].rr3 = 0; }
    UNLOCK(1);
}

void m_outport(int no, int adr, int v)
{
    pthread_mutex_lock(&mu);
    if (board(no)) bd[no].port[adr & 255] = v;
    pthread_mutex_unlock(&mu);
}

int m_inport(int no, int adr)
{
    pthread_mutex_lock(&mu);
    int v = board(no) ? bd[no].port[adr & 255] : 0;
    UNLOCK(v);
}
