/*
 * Stand-in for the PCI-1240 motion card and its driver library "PCI1240.dll".
 *
 * The card is a device and its library a Windows DLL, and neither can be had here. This file
 * builds to libPCI1240.so, which Mono loads for the programs' "PCI1240.dll" declarations, and
 * simulates the card in memory: 16 boards of 4 axes (X 1, Y 2, Z 4, U 8), motion in real time at
 * constant speed (no ramps), the counters, outputs, compare registers and tables, events and
 * the continuous-drive buffer. Every value read back comes from that simulated state.
 *
 * Build: gcc -std=c99 -O2 -shared -fPIC -o libPCI1240.so pci1240.c -lm
 */
#define _POSIX_C_SOURCE 199309L
#define PI 3.14159265358979323846
#include <math.h>
#include <stdint.h>
#include <stdlib.h>
#include <string.h>
#include <time.h>

#define OK 0
#define ERR_BOARD 1
#define ERR_NOT_OPEN 2
#define ERR_AXIS 6
#define ERR_PARAM 7
#define ERR_MOVING 8

#define EV_END 1
#define EV_CMPN_UP 2
#define EV_CMPN_DOWN 4
#define EV_CMPP_DOWN 8
#define EV_CMPP_UP 16
#define EV_CONTI_END 128

typedef struct { uint32_t speed, comp; } SpeedEntry;

typedef struct { /* the layout of the programs' MotMoveBuffer */
    uint16_t wCommand;
    uint32_t end[3];
    uint32_t cen[2];
} MoveBuffer;

typedef struct {
    uint32_t sv, dv, ac, ak, dc, m, mode;
    int32_t logical, real, cmpp, cmpn;
    uint32_t *ctab, ctab_n, ctab_i;
    SpeedEntry *stab;
    uint32_t stab_n, stab_i;
    unsigned char out, outtype, cmpobj, plim, nlim, enable, events, error;
} Axis;

/* One stretch of a path, relative to where it starts: a line along u for len pulses, or an arc
 * about (cx, cy) of radius r from angle a0, turning dir (+1 counter-clockwise, -1 clockwise). */
typedef struct {
    int arc, dir;
    double u[3], len, cx, cy, r, a0;
    int32_t end[3];
} Seg;

typedef struct { /* axes that move together along a list of segments */
    int active, conti, naxes, ax[3], speed_axis, nseg, cur;
    Seg *seg;
    double s, t;
    int32_t applied[3];
} Job;

typedef struct {
    int open;
    Axis ax[4];
    Job job[4];
    MoveBuffer *buf;
    uint32_t buf_n;
} Board;

static Board boards[16];

static double now_seconds(void) {
    struct timespec ts;
    clock_gettime(CLOCK_MONOTONIC, &ts);
    return ts.tv_sec + ts.tv_nsec / 1e9;
}

static Job *job_of(Board *b, int axis) {
    for (int i = 0; i < 4; i++)
        for (int k = 0; b->job[i].active && k < b->job[i].naxes; k++)
            if (b->job[i].ax[k] == axis) return &b->job[i];
    return NULL;
}

static void end_job(Board *b, Job *j, int completed) {
    for (int k = 0; k < j->naxes; k++) b->ax[j->ax[k]].events |= EV_END;
    if (completed && j->conti) b->ax[j->ax[0]].events |= EV_CONTI_END;
    free(j->seg);
    memset(j, 0, sizeof *j);
}

/* Moves one axis of a running job by d pulses, one pulse at a time through its comparators. */
static void move_axis(Board *b, Job *j, int i, int32_t d) {
    Axis *a = &b->ax[i];
    int step = d > 0 ? 1 : -1;
    for (; d != 0 && j->active; d -= step) {
        int32_t w0 = a->cmpobj ? a->real : a->logical, w1 = w0 + step;
        a->logical += step;
        a->real += step;
        if (step > 0 && w0 < a->cmpp && w1 >= a->cmpp) {
            a->events |= EV_CMPP_UP;
            if (a->ctab_n && a->ctab_i + 1 < a->ctab_n) a->cmpp = (int32_t)a->ctab[++a->ctab_i];
            if (a->plim) { a->error = 1; end_job(b, j, 0); }
        }
        if (step > 0 && w0 < a->cmpn && w1 >= a->cmpn) {
            a->events |= EV_CMPN_UP;
            if (a->stab_n) {
                a->dv = a->stab[a->stab_i].speed;
                if (a->stab_i + 1 < a->stab_n) a->cmpn = (int32_t)a->stab[++a->stab_i].comp;
            }
        }
        if (step < 0 && w0 >= a->cmpp && w1 < a->cmpp) a->events |= EV_CMPP_DOWN;
        if (step < 0 && w0 >= a->cmpn && w1 < a->cmpn) a->events |= EV_CMPN_DOWN;
        if (step < 0 && a->nlim && w0 > a->cmpn && w1 <= a->cmpn && j->active) {
            a->error = 1;
            end_job(b, j, 0);
        }
    }
}

static double seg_offset(const Seg *g, int k, double s) {
    if (!g->arc) return g->u[k] * s;
    double angle = g->a0 + g->dir * s / g->r;
    return k == 0 ? g->cx + g->r * cos(angle) : k == 1 ? g->cy + g->r * sin(angle) : 0;
}

/* Runs job j one step of at most one pulse along its path, to time t. */
static void step(Board *b, Job *j, double t, double ds) {
    Seg *g = &j->seg[j->cur];
    j->t = t;
    j->s += ds;
    int done = j->s >= g->len;
    for (int k = 0; k < j->naxes && j->active; k++) {
        int32_t target = done ? g->end[k] : (int32_t)lround(seg_offset(g, k, j->s));
        int32_t d = target - j->applied[k];
        j->applied[k] = target;
        move_axis(b, j, j->ax[k], d);
    }
    if (!j->active || !done) return;
    memset(j->applied, 0, sizeof j->applied);
    j->s = 0;
    if (++j->cur == j->nseg) end_job(b, j, 1);
}

/* Brings the board's motion up to now, step by step in time order across its jobs. */
static void advance(Board *b) {
    double now = now_seconds();
    for (;;) {
        Job *best = NULL;
        double best_t = now, best_ds = 0;
        for (int i = 0; i < 4; i++) {
            Job *j = &b->job[i];
            if (!j->active) continue;
            double rate = b->ax[j->speed_axis].dv;
            if (rate <= 0) { j->t = now; continue; }
            double ds = fmin(1.0, j->seg[j->cur].len - j->s);
            if (j->t + ds / rate <= best_t) { best = j; best_t = j->t + ds / rate; best_ds = ds; }
        }
        if (!best) return;
        step(b, best, best_t, best_ds);
    }
}

static int enter(unsigned char board) {
    if (board > 15) return ERR_BOARD;
    if (!boards[board].open) return ERR_NOT_OPEN;
    advance(&boards[board]);
    return OK;
}

static int single_axis(unsigned char axis) {
    switch (axis) {
    case 1: return 0;
    case 2: return 1;
    case 4: return 2;
    case 8: return 3;
    default: return -1;
    }
}

static int count_axes(unsigned char axes) {
    int n = 0;
    for (int i = 0; i < 4; i++) n += (axes >> i) & 1;
    return n;
}

/* Checks a motion command's mask: no axis, a bit beyond U or a wrong count is 6, a moving axis 8. */
static int motion_axes(Board *b, unsigned char axes, int min, int max) {
    if (axes == 0 || axes > 15 || count_axes(axes) < min || count_axes(axes) > max) return ERR_AXIS;
    for (int i = 0; i < 4; i++)
        if ((axes >> i & 1) && job_of(b, i)) return ERR_MOVING;
    for (int i = 0; i < 4; i++)
        if (axes >> i & 1) b->ax[i].error = 0;
    return OK;
}

/* Starts a job of the given axes (mask order) along n segments; interpolated jobs use X's DV. */
static Job *start_job(Board *b, unsigned char axes, int nseg, int own_speed) {
    Job *j = NULL;
    for (int i = 0; i < 4 && !j; i++)
        if (!b->job[i].active) j = &b->job[i];
    memset(j, 0, sizeof *j);
    for (int i = 0; i < 4; i++)
        if (axes >> i & 1) j->ax[j->naxes++] = i;
    j->active = 1;
    j->speed_axis = own_speed ? j->ax[0] : 0;
    j->nseg = nseg;
    j->seg = calloc(nseg, sizeof(Seg));
    j->t = now_seconds();
    return j;
}

static void set_line(Seg *g, int n, const double *v) {
    double len = 0;
    for (int k = 0; k < n; k++) len += v[k] * v[k];
    g->len = sqrt(len);
    for (int k = 0; k < n; k++) {
        g->u[k] = g->len > 0 ? v[k] / g->len : 0;
        g->end[k] = (int32_t)v[k];
    }
}

/* An arc about (cx, cy) from the segment's start, turning sweep radians (positive clockwise). */
static void set_arc(Seg *g, double cx, double cy, double sweep) {
    g->arc = 1;
    g->cx = cx;
    g->cy = cy;
    g->r = hypot(cx, cy);
    g->a0 = atan2(-cy, -cx);
    g->dir = sweep >= 0 ? -1 : 1;
    g->len = g->r * fabs(sweep);
    double a1 = g->a0 + g->dir * fabs(sweep);
    g->end[0] = (int32_t)lround(cx + g->r * cos(a1));
    g->end[1] = (int32_t)lround(cy + g->r * sin(a1));
}

/* An arc to (ex, ey) about (cx, cy), both relative to its start: clockwise or not. */
static void set_arc_to(Seg *g, double ex, double ey, double cx, double cy, int clockwise) {
    double a0 = atan2(-cy, -cx), a1 = atan2(ey - cy, ex - cx);
    double sweep = clockwise ? a0 - a1 : a1 - a0;
    while (sweep <= 1e-12) sweep += 2 * PI;
    set_arc(g, cx, cy, clockwise ? sweep : -sweep);
    g->end[0] = (int32_t)ex;
    g->end[1] = (int32_t)ey;
}

static void set_params(Board *b, unsigned char axes, void (*set)(Axis *, uint32_t), uint32_t v) {
    if (axes == 0) axes = 1;
    for (int i = 0; i < 4; i++)
        if (axes >> i & 1) set(&b->ax[i], v);
}

static int speed_ok(Board *b, unsigned char axes, uint32_t v) {
    if (axes == 0) axes = 1;
    for (int i = 0; i < 4; i++)
        if ((axes >> i & 1) && v > 8000u * b->ax[i].m) return ERR_PARAM;
    return OK;
}

static int32_t read_reg(Board *b, int i, uint16_t reg, int *ok) {
    Axis *a = &b->ax[i];
    int moving = job_of(b, i) != NULL;
    *ok = 1;
    switch (reg) {
    case 0x101: return a->logical;
    case 0x102: return a->cmpp;
    case 0x103: return a->cmpn;
    case 0x105: return moving ? (int32_t)(a->dv / a->m) : 0;
    case 0x106: return 0;
    case 0x216: return a->out;
    case 0x300: return (int32_t)(8000000u / a->m);
    case 0x301: return (int32_t)(a->sv / a->m);
    case 0x302: return (int32_t)(a->dv / a->m);
    default: *ok = 0; return 0;
    }
}

int P1240MotDevOpen(unsigned char board) {
    if (board > 15) return ERR_BOARD;
    Board *b = &boards[board];
    for (int i = 0; i < 4; i++) free(b->job[i].seg);
    for (int i = 0; i < 4; i++) { free(b->ax[i].ctab); free(b->ax[i].stab); }
    free(b->buf);
    memset(b, 0, sizeof *b);
    for (int i = 0; i < 4; i++) b->ax[i].m = 1;
    b->open = 1;
    return OK;
}

int P1240MotDevClose(unsigned char board) {
    int r = enter(board);
    if (r) return r;
    Board *b = &boards[board];
    for (int i = 0; i < 4; i++)
        if (b->job[i].active) end_job(b, &b->job[i], 0);
    b->open = 0;
    return OK;
}

int P1240MotAxisParaSet(unsigned char board, unsigned char axes, unsigned int mode, unsigned int sv,
                        unsigned int dv, unsigned int mdv, unsigned int ac, unsigned int dc) {
    int r = enter(board);
    if (r) return r;
    if (axes > 15) return ERR_AXIS;
    uint32_t m = mdv / 8000 > 1 ? mdv / 8000 : 1;
    if (sv > 8000 * m || dv > 8000 * m) return ERR_PARAM;
    if (axes == 0) axes = 1;
    for (int i = 0; i < 4; i++) {
        if (!(axes >> i & 1)) continue;
        Axis *a = &boards[board].ax[i];
        a->mode = mode;
        a->sv = sv;
        a->dv = dv;
        a->m = m;
        a->ac = ac;
        a->dc = dc;
    }
    return OK;
}

int P1240MotRdReg(unsigned char board, unsigned char axis, unsigned short reg, int32_t *value) {
    int r = enter(board), ok;
    if (r) return r;
    if (single_axis(axis) < 0) return ERR_AXIS;
    int32_t v = read_reg(&boards[board], single_axis(axis), reg, &ok);
    if (!ok) return ERR_PARAM;
    *value = v;
    return OK;
}

int P1240MotRdMutiReg(unsigned char board, unsigned char axes, unsigned short reg, int32_t *x,
                      int32_t *y, int32_t *z, int32_t *u) {
    int r = enter(board), ok;
    if (r) return r;
    if (axes == 0 || axes > 15) return ERR_AXIS;
    int32_t *slot[4] = {x, y, z, u};
    read_reg(&boards[board], 0, reg, &ok);
    if (!ok) return ERR_PARAM;
    for (int i = 0; i < 4; i++)
        if (axes >> i & 1) *slot[i] = read_reg(&boards[board], i, reg, &ok);
    return OK;
}

int P1240MotDO(unsigned char board, unsigned char axes, unsigned char data) {
    int r = enter(board);
    if (r) return r;
    if (axes == 0 || axes > 15) return ERR_AXIS;
    for (int i = 0; i < 4; i++)
        if (axes >> i & 1) boards[board].ax[i].out = data & 0xF;
    return OK;
}

int P1240MotStop(unsigned char board, unsigned char axes, unsigned char mode) {
    (void)mode;
    int r = enter(board);
    if (r) return r;
    if (axes == 0 || axes > 15) return ERR_AXIS;
    Board *b = &boards[board];
    for (int i = 0; i < 4; i++) {
        Job *j = (axes >> i & 1) ? job_of(b, i) : NULL;
        if (j) end_job(b, j, 0);
    }
    return OK;
}

/* One job an axis, each at its own DV: offsets by slot, or to an absolute slot (mode 1). */
static int per_axis_moves(unsigned char board, unsigned char axes, int max, int absolute, const int32_t *slot) {
    int r = enter(board);
    if (r) return r;
    Board *b = &boards[board];
    if ((r = motion_axes(b, axes, 1, max))) return r;
    for (int i = 0; i < 4; i++) {
        if (!(axes >> i & 1)) continue;
        double v = (double)slot[i] - (absolute ? b->ax[i].logical : 0);
        set_line(start_job(b, 1 << i, 1, 1)->seg, 1, &v);
    }
    return OK;
}

int P1240MotPtp(unsigned char board, unsigned char axes, unsigned char mode, int32_t o1, int32_t o2,
                int32_t o3, int32_t o4) {
    int32_t slot[4] = {o1, o2, o3, o4};
    return per_axis_moves(board, axes, 4, mode == 1, slot);
}

int P1240MotHome(unsigned char board, unsigned char axes) {
    int32_t zero[4] = {0, 0, 0, 0};
    return per_axis_moves(board, axes, 4, 1, zero);
}

int P1240MoveIns(unsigned char board, unsigned char axis, int32_t distance) {
    int32_t slot[4] = {distance, distance, distance, distance};
    return per_axis_moves(board, axis, 1, 0, slot);
}

int P1240MotCmove(unsigned char board, unsigned char axes, unsigned char direction) {
    int r = enter(board);
    if (r) return r;
    Board *b = &boards[board];
    if ((r = motion_axes(b, axes, 1, 4))) return r;
    if (direction > 1) return ERR_PARAM;
    for (int i = 0; i < 4; i++) {
        if (!(axes >> i & 1)) continue;
        Seg *g = start_job(b, 1 << i, 1, 1)->seg;
        g->u[0] = direction ? -1 : 1;
        g->len = INFINITY;
    }
    return OK;
}

int P1240MotLine(unsigned char board, unsigned char axes, unsigned char mode, int32_t o1, int32_t o2,
                 int32_t o3, int32_t o4) {
    int r = enter(board);
    if (r) return r;
    Board *b = &boards[board];
    if ((r = motion_axes(b, axes, 2, 3))) return r;
    int32_t slot[4] = {o1, o2, o3, o4};
    double v[3];
    int n = 0;
    for (int i = 0; i < 4; i++)
        if (axes >> i & 1) v[n++] = (double)slot[i] - (mode == 1 ? b->ax[i].logical : 0);
    set_line(start_job(b, axes, 1, 0)->seg, n, v);
    return OK;
}

int P1240MotArcTheta(unsigned char board, unsigned char axes, unsigned char mode, int32_t c1, int32_t c2,
                     double theta) {
    (void)mode;
    int r = enter(board);
    if (r) return r;
    Board *b = &boards[board];
    if ((r = motion_axes(b, axes, 2, 2))) return r;
    set_arc(start_job(b, axes, 1, 0)->seg, c1, c2, theta * PI / 180);
    return OK;
}

int P1240MoveCircle(unsigned char board, unsigned char axes, unsigned char direction, int32_t c1, int32_t c2) {
    int r = enter(board);
    if (r) return r;
    Board *b = &boards[board];
    if ((r = motion_axes(b, axes, 2, 2))) return r;
    set_arc_to(start_job(b, axes, 1, 0)->seg, 0, 0, c1, c2, direction == 0);
    return OK;
}

static void set_sv(Axis *a, uint32_t v) { a->sv = v; }
static void set_dv(Axis *a, uint32_t v) { a->dv = v; }
static void set_ac(Axis *a, uint32_t v) { a->ac = v; }
static void set_ak(Axis *a, uint32_t v) { a->ak = v; }
static void set_dc(Axis *a, uint32_t v) { a->dc = v; }

static int set_value(unsigned char board, unsigned char axes, void (*set)(Axis *, uint32_t), uint32_t v,
                     int is_speed) {
    int r = enter(board);
    if (r) return r;
    if (axes > 15) return ERR_AXIS;
    if (is_speed && (r = speed_ok(&boards[board], axes, v))) return r;
    set_params(&boards[board], axes, set, v);
    return OK;
}

int P1240SetStartSpeed(unsigned char board, unsigned char axes, unsigned int v) {
    return set_value(board, axes, set_sv, v, 1);
}

int P1240SetDrivingSpeed(unsigned char board, unsigned char axes, unsigned int v) {
    return set_value(board, axes, set_dv, v, 1);
}

int P1240SetAcceleration(unsigned char board, unsigned char axes, unsigned int v) {
    return set_value(board, axes, set_ac, v, 0);
}

int P1240SetJerk(unsigned char board, unsigned char axes, unsigned int v) {
    return set_value(board, axes, set_ak, v, 0);
}

int P1240SetDeceleration(unsigned char board, unsigned char axes, unsigned int v, unsigned char mode) {
    (void)mode;
    return set_value(board, axes, set_dc, v, 0);
}

/* The one-axis reads: 0 state, 1 error flag, 2 speed, 3 acceleration, 4 real, 5 logical. */
static int get_one(unsigned char board, unsigned char axis, int what, int32_t *value) {
    int r = enter(board);
    if (r) return r;
    int i = single_axis(axis);
    if (i < 0) return ERR_AXIS;
    Board *b = &boards[board];
    Axis *a = &b->ax[i];
    int ok;
    switch (what) {
    case 0: *value = job_of(b, i) != NULL; break;
    case 1: *value = a->error; break;
    case 2: *value = read_reg(b, i, 0x105, &ok); break;
    case 3: *value = read_reg(b, i, 0x106, &ok); break;
    case 4: *value = a->real; break;
    default: *value = a->logical; break;
    }
    return OK;
}

int P1240GetDriverState(unsigned char board, unsigned char axis, int32_t *v) { return get_one(board, axis, 0, v); }
int P1240GetError(unsigned char board, unsigned char axis, int32_t *v) { return get_one(board, axis, 1, v); }
int P1240GetSpeed(unsigned char board, unsigned char axis, int32_t *v) { return get_one(board, axis, 2, v); }
int P1240GetAcel(unsigned char board, unsigned char axis, int32_t *v) { return get_one(board, axis, 3, v); }
int P1240GetPracticalRegister(unsigned char board, unsigned char axis, int32_t *v) { return get_one(board, axis, 4, v); }
int P1240GetTheorecticalRegister(unsigned char board, unsigned char axis, int32_t *v) { return get_one(board, axis, 5, v); }

/* The one-axis settings: enter, check the axis, and hand back the axis or NULL with the code. */
static Axis *one_axis(unsigned char board, unsigned char axis, int *r) {
    if ((*r = enter(board))) return NULL;
    if (single_axis(axis) < 0) { *r = ERR_AXIS; return NULL; }
    return &boards[board].ax[single_axis(axis)];
}

int P1240SetTheorecticalRegister(unsigned char board, unsigned char axis, int32_t value) {
    int r;
    Axis *a = one_axis(board, axis, &r);
    if (a) a->logical = value;
    return r;
}

int P1240SetOutputType(unsigned char board, unsigned char axis, unsigned char type) {
    int r;
    Axis *a = one_axis(board, axis, &r);
    if (a) a->outtype = type;
    return r;
}

int P1240SetCompareObject(unsigned char board, unsigned char axis, unsigned char object) {
    int r;
    Axis *a = one_axis(board, axis, &r);
    if (a) a->cmpobj = object != 0;
    return r;
}

int P1240EnableCompPLimit(unsigned char board, unsigned char axis, unsigned char on) {
    int r;
    Axis *a = one_axis(board, axis, &r);
    if (a) a->plim = on == 1;
    return r;
}

int P1240EnableCompNLimit(unsigned char board, unsigned char axis, unsigned char on) {
    int r;
    Axis *a = one_axis(board, axis, &r);
    if (a) a->nlim = on == 1;
    return r;
}

int P1240BuildCompTable(unsigned char board, unsigned char axis, const uint32_t *table, unsigned int count) {
    int r;
    Axis *a = one_axis(board, axis, &r);
    if (!a) return r;
    if (count == 0 || !table) return ERR_PARAM;
    free(a->ctab);
    a->ctab = malloc(count * sizeof *table);
    memcpy(a->ctab, table, count * sizeof *table);
    a->ctab_n = count;
    a->ctab_i = 0;
    a->cmpp = (int32_t)table[0];
    return OK;
}

int P1240BuildSpeedTable(unsigned char board, unsigned char axis, const SpeedEntry *table, unsigned int count) {
    int r;
    Axis *a = one_axis(board, axis, &r);
    if (!a) return r;
    if (count == 0 || !table) return ERR_PARAM;
    free(a->stab);
    a->stab = malloc(count * sizeof *table);
    memcpy(a->stab, table, count * sizeof *table);
    a->stab_n = count;
    a->stab_i = 0;
    a->cmpn = (int32_t)table[0].comp;
    return OK;
}

int P1240MotEnableEvent(unsigned char board, unsigned char axes, unsigned char ex, unsigned char ey,
                        unsigned char ez, unsigned char eu) {
    int r = enter(board);
    if (r) return r;
    if (axes == 0 || axes > 15) return ERR_AXIS;
    unsigned char slot[4] = {ex, ey, ez, eu};
    for (int i = 0; i < 4; i++)
        if (axes >> i & 1) boards[board].ax[i].enable = slot[i];
    return OK;
}

/* The programs ask with timeout 0, and the answer comes at once. */
int P1240MotCheckEvent(unsigned char board, int32_t *events, unsigned int timeout) {
    (void)timeout;
    int r = enter(board);
    if (r) return r;
    uint32_t found = 0;
    for (int i = 0; i < 4; i++) {
        Axis *a = &boards[board].ax[i];
        found |= (uint32_t)(a->events & a->enable) << (8 * i);
        a->events &= ~a->enable;
    }
    *events = (int32_t)found;
    return OK;
}

int P1240InitialContiBuf(unsigned char board, unsigned int size) {
    int r = enter(board);
    if (r) return r;
    if (size == 0) return ERR_PARAM;
    Board *b = &boards[board];
    free(b->buf);
    b->buf = calloc(size, sizeof *b->buf);
    b->buf_n = size;
    return OK;
}

int P1240SetContiData(unsigned char board, const MoveBuffer *entry, unsigned int index) {
    int r = enter(board);
    if (r) return r;
    Board *b = &boards[board];
    uint16_t c = entry->wCommand;
    if (!b->buf || index < 1 || index > b->buf_n || (c != 48 && c != 49 && c != 50 && c != 308)) return ERR_PARAM;
    b->buf[index - 1] = *entry;
    return OK;
}

int P1240StartContiDrive(unsigned char board, unsigned char axes, unsigned char mode) {
    (void)mode;
    int r = enter(board);
    if (r) return r;
    Board *b = &boards[board];
    if (axes == 0 || axes > 15) return ERR_AXIS;
    int n = 0, need = 0;
    while (b->buf && n < (int)b->buf_n && b->buf[n].wCommand) {
        need = b->buf[n].wCommand == 49 ? 3 : need > 2 ? need : 2;
        n++;
    }
    if (n == 0) return ERR_PARAM;
    if (count_axes(axes) < need) return ERR_AXIS;
    if ((r = motion_axes(b, axes, 1, 4))) return r;
    Job *j = start_job(b, axes, n, 0);
    j->naxes = need;
    j->conti = 1;
    b->ax[j->ax[0]].enable |= EV_CONTI_END;
    for (int i = 0; i < n; i++) {
        MoveBuffer *e = &b->buf[i];
        double v[3] = {(int32_t)e->end[0], (int32_t)e->end[1], (int32_t)e->end[2]};
        if (e->wCommand == 48 || e->wCommand == 49)
            set_line(&j->seg[i], e->wCommand == 49 ? 3 : 2, v);
        else
            set_arc_to(&j->seg[i], v[0], v[1], (int32_t)e->cen[0], (int32_t)e->cen[1], e->wCommand == 50);
    }
    return OK;
}

/* The buffer is the driver's, not the card's: ContinueDrive frees it after DevClose. */
int P1240FreeContiBuf(unsigned char board) {
    if (board > 15) return ERR_BOARD;
    if (!boards[board].buf) return ERR_PARAM;
    free(boards[board].buf);
    boards[board].buf = NULL;
    boards[board].buf_n = 0;
    return OK;
}
