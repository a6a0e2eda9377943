/*
 * Stand-in for the six-axis motion card's driver library, adt8960.dll.
 *
 * The card is a device that can't be had here. This small library takes its place so that both
 * programs run: built with gcc into libadt8960.so, it is what Mono loads for "adt8960.dll" when
 * this folder is on LD_LIBRARY_PATH. It simulates the card plainly, computing every answer from
 * the calls it got and the clock: moves run at one constant speed (no acceleration), and a
 * handwheel is never attached.
 *
 * Settings (environment variables):
 *   ADT8960_CARDS   how many cards adt8960_initial reports (default 1; 0 = no card)
 *   ADT8960_INPUTS  a text file of input line numbers that read 0 (active); read on each use
 *   ADT8960_TRACE   a file to which every call appends "name(args) = result"
 */
#include <math.h>
#include <pthread.h>
#include <stdarg.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <time.h>

#define API __attribute__((visibility("default")))
#define MAXCARDS 16
#define NAXIS 6
#define NINPUT 60
#define NOUTPUT 32
#define FIFO_WORDS 1024
#define FIFO_ENTRIES FIFO_WORDS

typedef struct {
    double cmd, act;     /* counters at the start of the current move */
    double t0, dist, vel;
    int moving;          /* 0 idle, 1 a move of dist pulses, 2 continuous (dist is the sign) */
    int inp;             /* part of an interpolated move or FIFO entry */
    int startv, speed, acc, ad_mode, acac, pulse_mode[3], limit_mode[3], stop0[2], stop1[2];
    int manual;
    int lock_mode, lock_regi, lock_logic, lock_status, lock_pos;
    int home_mode[7], home_speed[5], home_status, homing;
} axis_t;

typedef struct { int n, axis[NAXIS], pulse[NAXIS], speed; } entry_t;

typedef struct {
    axis_t ax[NAXIS + 1];
    int out[NOUTPUT];
    int sudden_mode[2], io_mode[2];
    double delay_end;
    entry_t fifo[FIFO_ENTRIES];
    int fifo_head, fifo_len, fifo_words, fifo_running;
    double fifo_end;
} card_t;

static card_t cards[MAXCARDS];
static int ncards = -1;
static pthread_mutex_t lock = PTHREAD_MUTEX_INITIALIZER;

static double now(void)
{
    struct timespec ts;
    clock_gettime(CLOCK_MONOTONIC, &ts);
    return ts.tv_sec + ts.tv_nsec / 1e9;
}

static int card_count(void)
{
    const char *s = getenv("ADT8960_CARDS");
    int n = s ? atoi(s) : 1;
    return n < 0 ? 0 : n > MAXCARDS ? MAXCARDS : n;
}

/* Input line n reads 0 when ADT8960_INPUTS lists it, else 1. */
static int input_level(int n)
{
    const char *path = getenv("ADT8960_INPUTS");
    FILE *f = path ? fopen(path, "r") : NULL;
    int v, level = 1;
    if (!f)
        return 1;
    while (fscanf(f, "%d", &v) == 1)
        if (v == n)
            level = 0;
    fclose(f);
    return level;
}

static double offset(const axis_t *a, double t)
{
    double run = (t - a->t0) * a->vel;
    if (a->moving == 1)
        return fabs(a->dist) <= run ? a->dist : (a->dist < 0 ? -run : run);
    if (a->moving == 2)
        return a->dist * run;
    return 0;
}

static double end_time(const axis_t *a) { return a->t0 + fabs(a->dist) / a->vel; }

/* Ends the axis's motion where it stands at time t. */
static void halt(axis_t *a, double t)
{
    double d = offset(a, t);
    a->cmd += d;
    a->act += d;
    a->moving = 0;
    a->inp = 0;
}

static void start(axis_t *a, double dist, double vel, int kind, double t)
{
    halt(a, t);
    a->dist = dist;
    a->vel = vel < 1 ? 1 : vel;
    a->t0 = t;
    a->moving = dist == 0 && kind == 1 ? 0 : kind;
}

/* Moves the given axes together so that all arrive at once, the longest at speed v; returns the
   time this takes. */
static double start_inp(card_t *c, int n, const int *axis, const int *pulse, double v, double t)
{
    double longest = 0, dur;
    int i;
    if (v < 1)
        v = 1;
    for (i = 0; i < n; i++)
        if (abs(pulse[i]) > longest)
            longest = abs(pulse[i]);
    dur = longest / v;
    for (i = 0; i < n; i++) {
        axis_t *a = &c->ax[axis[i]];
        start(a, pulse[i], dur > 0 ? abs(pulse[i]) / dur : v, 1, t);
        a->inp = a->moving;
    }
    return dur;
}

static void fifo_start_next(card_t *c, double t)
{
    entry_t *e = &c->fifo[c->fifo_head];
    c->fifo_running = 1;
    c->fifo_end = t + start_inp(c, e->n, e->axis, e->pulse, e->speed, t);
}

static void fifo_clear(card_t *c)
{
    c->fifo_head = c->fifo_len = c->fifo_words = c->fifo_running = 0;
}

/* Brings the card up to time t: finished moves, FIFO entries, homing and latches. */
static void update(card_t *c, double t)
{
    int i, again = 1;
    while (again) {
        again = 0;
        for (i = 1; i <= NAXIS; i++) {
            axis_t *a = &c->ax[i];
            if (a->moving == 1 && end_time(a) <= t) {
                halt(a, t);
                if (a->homing) {
                    a->cmd = a->act = 0;
                    a->homing = 0;
                    a->home_status = 0;
                }
            }
        }
        if (c->fifo_running && c->fifo_end <= t) {
            double end = c->fifo_end;
            c->fifo_words -= c->fifo[c->fifo_head].n + 2;
            c->fifo_head = (c->fifo_head + 1) % FIFO_ENTRIES;
            c->fifo_len--;
            c->fifo_running = 0;
            if (c->fifo_len > 0) {
                fifo_start_next(c, end);
                again = 1;
            }
        }
    }
    for (i = 1; i <= NAXIS; i++) {
        axis_t *a = &c->ax[i];
        if (a->lock_mode && !a->lock_status && input_level(4 * (i - 1) + 3) == a->lock_logic) {
            a->lock_status = 1;
            a->lock_pos = (int)lround((a->lock_regi ? a->act : a->cmd) + offset(a, t));
        }
    }
}

static void reset(card_t *c)
{
    memset(c, 0, sizeof *c);
}

/* Locks the library and brings every card up to now; trace() unlocks. */
static void begin(void)
{
    int i;
    double t = now();
    pthread_mutex_lock(&lock);
    if (ncards < 0) {
        ncards = card_count();
        for (i = 0; i < MAXCARDS; i++)
            reset(&cards[i]);
    }
    for (i = 0; i < ncards; i++)
        update(&cards[i], t);
}

/* Appends one line to the trace file, if one is set, and unlocks the library. */
static void trace(const char *fmt, ...)
{
    const char *path = getenv("ADT8960_TRACE");
    FILE *f = path ? fopen(path, "a") : NULL;
    if (f) {
        va_list ap;
        va_start(ap, fmt);
        vfprintf(f, fmt, ap);
        va_end(ap);
        fputc('\n', f);
        fclose(f);
    }
    pthread_mutex_unlock(&lock);
}

#define TR(r, fmt, ...) ({ int r_ = (r); trace("%s(" fmt ") = %d", __func__, __VA_ARGS__, r_); r_; })
#define CARD(n) ((n) >= 0 && (n) < ncards ? &cards[n] : NULL)
#define AXIS(c, a) ((c) && (a) >= 1 && (a) <= NAXIS ? &(c)->ax[a] : NULL)

/* Locks the library (see begin) and finds card n and its axis a; NULL where out of range. */
#define GET_AXIS(name, n, a) \
    card_t *c = (begin(), CARD(n)); \
    axis_t *name = AXIS(c, a);

static double pos_now(const axis_t *a, int actual)
{
    return (actual ? a->act : a->cmd) + offset(a, now());
}

static int valid_axes(int n, const int *axis)
{
    int i;
    for (i = 0; i < n; i++)
        if (axis[i] < 1 || axis[i] > NAXIS)
            return 0;
    return 1;
}

/* Starts an interpolated move on card n, absolute targets measured from the logical positions. */
static int inp(int n, int k, const int *axis, const int *pulse, int speed, int absolute)
{
    card_t *c = CARD(n);
    int i, p[NAXIS];
    double t = now();
    if (!c || !valid_axes(k, axis))
        return 1;
    for (i = 0; i < k; i++)
        p[i] = absolute ? pulse[i] - (int)lround(pos_now(&c->ax[axis[i]], 0)) : pulse[i];
    start_inp(c, k, axis, p, speed, t);
    return 0;
}

static const int ALL[NAXIS] = {1, 2, 3, 4, 5, 6};

/* ---- the card's functions ---- */

API int adt8960_initial(void)
{
    int i;
    begin();
    ncards = card_count();
    for (i = 0; i < MAXCARDS; i++)
        reset(&cards[i]);
    trace("adt8960_initial() = %d", ncards);
    return ncards;
}

API int adt8960_get_lib_version(int n)
{
    begin();
    return TR(CARD(n) ? 1 : -1, "%d", n);
}

API float adt8960_get_hardware_ver(int n)
{
    float v;
    begin();
    v = n >= 0 && n < ncards ? 1.0f : -1.0f;
    trace("adt8960_get_hardware_ver(%d) = %g", n, v);
    return v;
}

#define SETTER(fn, field) \
    API int fn(int n, int axis, int value) \
    { \
        GET_AXIS(a, n, axis) \
        if (a) \
            a->field = value; \
        return TR(a ? 0 : 1, "%d,%d,%d", n, axis, value); \
    }

SETTER(adt8960_set_startv, startv)
SETTER(adt8960_set_acc, acc)
SETTER(adt8960_set_ad_mode, ad_mode)
SETTER(adt8960_set_acac, acac)

API int adt8960_set_speed(int n, int axis, int value)
{
    GET_AXIS(a, n, axis)
    if (a) {
        a->speed = value;
        /* A plain move in progress goes on at the new speed. */
        if (a->moving && !a->inp) {
            double t = now(), left = a->moving == 1 ? a->dist - offset(a, t) : a->dist;
            start(a, left, value, a->moving, t);
        }
    }
    return TR(a ? 0 : 1, "%d,%d,%d", n, axis, value);
}

API int adt8960_set_command_pos(int n, int axis, int pos)
{
    GET_AXIS(a, n, axis)
    if (a)
        a->cmd = pos - offset(a, now());
    return TR(a ? 0 : 1, "%d,%d,%d", n, axis, pos);
}

API int adt8960_set_actual_pos(int n, int axis, int pos)
{
    GET_AXIS(a, n, axis)
    if (a)
        a->act = pos - offset(a, now());
    return TR(a ? 0 : 1, "%d,%d,%d", n, axis, pos);
}

#define GETTER(fn, expr) \
    API int fn(int n, int axis, int *value) \
    { \
        GET_AXIS(a, n, axis) \
        if (a) \
            *value = (expr); \
        return TR(a ? 0 : 1, "%d,%d,->%d", n, axis, a ? *value : 0); \
    }

GETTER(adt8960_get_command_pos, (int)lround(pos_now(a, 0)))
GETTER(adt8960_get_actual_pos, (int)lround(pos_now(a, 1)))
GETTER(adt8960_get_speed, a->moving ? (int)lround(a->vel) : 0)
GETTER(adt8960_get_status, a->moving ? 1 : 0)
GETTER(adt8960_get_lock_status, a->lock_status)
GETTER(adt8960_get_lock_position, a->lock_pos)

API int adt8960_get_inp_status(int n, int *value)
{
    card_t *c = (begin(), CARD(n));
    int i;
    if (c) {
        *value = c->fifo_running;
        for (i = 1; i <= NAXIS; i++)
            if (c->ax[i].moving && c->ax[i].inp)
                *value = 1;
    }
    return TR(c ? 0 : 1, "%d,->%d", n, c ? *value : 0);
}

API int adt8960_pmove(int n, int axis, int pulse)
{
    GET_AXIS(a, n, axis)
    if (a)
        start(a, pulse, a->speed, 1, now());
    return TR(a ? 0 : 1, "%d,%d,%d", n, axis, pulse);
}

API int adt8960_continue_move(int n, int axis, int dir)
{
    GET_AXIS(a, n, axis)
    if (a)
        start(a, dir == 0 ? 1 : -1, a->speed, 2, now());
    return TR(a ? 0 : 1, "%d,%d,%d", n, axis, dir);
}

static int first_speed(int n, int axis)
{
    card_t *c = CARD(n);
    return c && axis >= 1 && axis <= NAXIS ? c->ax[axis].speed : 0;
}

API int adt8960_inp_move2(int n, int a1, int a2, int p1, int p2)
{
    int ax[] = {a1, a2}, p[] = {p1, p2};
    begin();
    return TR(inp(n, 2, ax, p, first_speed(n, a1), 0), "%d,%d,%d,%d,%d", n, a1, a2, p1, p2);
}

API int adt8960_inp_move3(int n, int a1, int a2, int a3, int p1, int p2, int p3)
{
    int ax[] = {a1, a2, a3}, p[] = {p1, p2, p3};
    begin();
    return TR(inp(n, 3, ax, p, first_speed(n, a1), 0), "%d,%d,%d,%d,%d,%d,%d", n, a1, a2, a3, p1, p2, p3);
}

API int adt8960_inp_move4(int n, int a1, int a2, int a3, int a4, int p1, int p2, int p3, int p4)
{
    int ax[] = {a1, a2, a3, a4}, p[] = {p1, p2, p3, p4};
    begin();
    return TR(inp(n, 4, ax, p, first_speed(n, a1), 0), "%d,%d,%d,%d,%d,%d,%d,%d,%d", n, a1, a2, a3, a4,
              p1, p2, p3, p4);
}

API int adt8960_inp_move5(int n, int a1, int a2, int a3, int a4, int a5, int p1, int p2, int p3, int p4,
                          int p5)
{
    int ax[] = {a1, a2, a3, a4, a5}, p[] = {p1, p2, p3, p4, p5};
    begin();
    return TR(inp(n, 5, ax, p, first_speed(n, a1), 0), "%d,%d,%d,%d,%d,%d,%d,%d,%d,%d,%d", n, a1, a2, a3,
              a4, a5, p1, p2, p3, p4, p5);
}

API int adt8960_inp_move6(int n, int p1, int p2, int p3, int p4, int p5, int p6)
{
    int p[] = {p1, p2, p3, p4, p5, p6};
    begin();
    return TR(inp(n, 6, ALL, p, first_speed(n, 1), 0), "%d,%d,%d,%d,%d,%d,%d", n, p1, p2, p3, p4, p5, p6);
}

static int stop_axis(int n, int axis)
{
    card_t *c = CARD(n);
    axis_t *a = AXIS(c, axis);
    if (!a)
        return 1;
    halt(a, now());
    if (a->homing) {
        a->homing = 0;
        a->home_status = -1;
    }
    fifo_clear(c);
    return 0;
}

API int adt8960_sudden_stop(int n, int axis)
{
    begin();
    return TR(stop_axis(n, axis), "%d,%d", n, axis);
}

API int adt8960_dec_stop(int n, int axis)
{
    begin();
    return TR(stop_axis(n, axis), "%d,%d", n, axis);
}

/* ---- symmetry moves: at hspd; lspd, tacc, vacc and mode are the ramp, which is not modelled ---- */

API int adt8960_symmetry_relative_move(int n, int axis, int pulse, int lspd, int hspd, double tacc, int vacc,
                                       int mode)
{
    GET_AXIS(a, n, axis)
    if (a)
        start(a, pulse, hspd, 1, now());
    return TR(a ? 0 : 1, "%d,%d,%d,%d,%d,%g,%d,%d", n, axis, pulse, lspd, hspd, tacc, vacc, mode);
}

API int adt8960_symmetry_absolute_move(int n, int axis, int pulse, int lspd, int hspd, double tacc, int vacc,
                                       int mode)
{
    GET_AXIS(a, n, axis)
    if (a) {
        double t = now();
        start(a, pulse - lround(a->cmd + offset(a, t)), hspd, 1, t);
    }
    return TR(a ? 0 : 1, "%d,%d,%d,%d,%d,%g,%d,%d", n, axis, pulse, lspd, hspd, tacc, vacc, mode);
}

#define SYM_TAIL "%d,%d,%g,%d,%d"
#define SYM_ARGS lspd, hspd, tacc, vacc, mode
#define SYM_LINE2(fn, abs) \
    API int fn(int n, int a1, int a2, int p1, int p2, int lspd, int hspd, double tacc, int vacc, int mode) \
    { \
        int ax[] = {a1, a2}, p[] = {p1, p2}; \
        begin(); \
        return TR(inp(n, 2, ax, p, hspd, abs), "%d,%d,%d,%d,%d," SYM_TAIL, n, a1, a2, p1, p2, SYM_ARGS); \
    }
#define SYM_LINE3(fn, abs) \
    API int fn(int n, int a1, int a2, int a3, int p1, int p2, int p3, int lspd, int hspd, double tacc, \
               int vacc, int mode) \
    { \
        int ax[] = {a1, a2, a3}, p[] = {p1, p2, p3}; \
        begin(); \
        return TR(inp(n, 3, ax, p, hspd, abs), "%d,%d,%d,%d,%d,%d,%d," SYM_TAIL, n, a1, a2, a3, p1, p2, p3, \
                  SYM_ARGS); \
    }
#define SYM_LINE4(fn, abs) \
    API int fn(int n, int a1, int a2, int a3, int a4, int p1, int p2, int p3, int p4, int lspd, int hspd, \
               double tacc, int vacc, int mode) \
    { \
        int ax[] = {a1, a2, a3, a4}, p[] = {p1, p2, p3, p4}; \
        begin(); \
        return TR(inp(n, 4, ax, p, hspd, abs), "%d,%d,%d,%d,%d,%d,%d,%d,%d," SYM_TAIL, n, a1, a2, a3, a4, \
                  p1, p2, p3, p4, SYM_ARGS); \
    }
#define SYM_LINE5(fn, abs) \
    API int fn(int n, int a1, int a2, int a3, int a4, int a5, int p1, int p2, int p3, int p4, int p5, \
               int lspd, int hspd, double tacc, int vacc, int mode) \
    { \
        int ax[] = {a1, a2, a3, a4, a5}, p[] = {p1, p2, p3, p4, p5}; \
        begin(); \
        return TR(inp(n, 5, ax, p, hspd, abs), "%d,%d,%d,%d,%d,%d,%d,%d,%d,%d,%d," SYM_TAIL, n, a1, a2, a3, \
                  a4, a5, p1, p2, p3, p4, p5, SYM_ARGS); \
    }
#define SYM_LINE6(fn, abs) \
    API int fn(int n, int p1, int p2, int p3, int p4, int p5, int p6, int lspd, int hspd, double tacc, \
               int vacc, int mode) \
    { \
        int p[] = {p1, p2, p3, p4, p5, p6}; \
        begin(); \
        return TR(inp(n, 6, ALL, p, hspd, abs), "%d,%d,%d,%d,%d,%d,%d," SYM_TAIL, n, p1, p2, p3, p4, p5, p6, \
                  SYM_ARGS); \
    }

SYM_LINE2(adt8960_symmetry_relative_line2, 0)
SYM_LINE2(adt8960_symmetry_absolute_line2, 1)
SYM_LINE3(adt8960_symmetry_relative_line3, 0)
SYM_LINE3(adt8960_symmetry_absolute_line3, 1)
SYM_LINE4(adt8960_symmetry_relative_line4, 0)
SYM_LINE4(adt8960_symmetry_absolute_line4, 1)
SYM_LINE5(adt8960_symmetry_relative_line5, 0)
SYM_LINE5(adt8960_symmetry_absolute_line5, 1)
SYM_LINE6(adt8960_symmetry_relative_line6, 0)
SYM_LINE6(adt8960_symmetry_absolute_line6, 1)

/* ---- modes ---- */

API int adt8960_set_pulse_mode(int n, int axis, int value, int logic, int dir_logic)
{
    GET_AXIS(a, n, axis)
    if (a) {
        a->pulse_mode[0] = value;
        a->pulse_mode[1] = logic;
        a->pulse_mode[2] = dir_logic;
    }
    return TR(a ? 0 : 1, "%d,%d,%d,%d,%d", n, axis, value, logic, dir_logic);
}

API int adt8960_set_limit_mode(int n, int axis, int v1, int v2, int logic)
{
    GET_AXIS(a, n, axis)
    if (a) {
        a->limit_mode[0] = v1;
        a->limit_mode[1] = v2;
        a->limit_mode[2] = logic;
    }
    return TR(a ? 0 : 1, "%d,%d,%d,%d,%d", n, axis, v1, v2, logic);
}

API int adt8960_set_stop0_mode(int n, int axis, int value, int logic)
{
    GET_AXIS(a, n, axis)
    if (a) {
        a->stop0[0] = value;
        a->stop0[1] = logic;
    }
    return TR(a ? 0 : 1, "%d,%d,%d,%d", n, axis, value, logic);
}

API int adt8960_set_stop1_mode(int n, int axis, int value, int logic)
{
    GET_AXIS(a, n, axis)
    if (a) {
        a->stop1[0] = value;
        a->stop1[1] = logic;
    }
    return TR(a ? 0 : 1, "%d,%d,%d,%d", n, axis, value, logic);
}

API int adt8960_set_suddenstop_mode(int n, int value, int logic)
{
    card_t *c = (begin(), CARD(n));
    if (c) {
        c->sudden_mode[0] = value;
        c->sudden_mode[1] = logic;
    }
    return TR(c ? 0 : 1, "%d,%d,%d", n, value, logic);
}

API int adt8960_set_io_mode(int n, int v1, int v2)
{
    card_t *c = (begin(), CARD(n));
    if (c) {
        c->io_mode[0] = v1;
        c->io_mode[1] = v2;
    }
    return TR(c ? 0 : 1, "%d,%d,%d", n, v1, v2);
}

/* ---- inputs, outputs, delay ---- */

API int adt8960_read_bit(int n, int number)
{
    begin();
    return TR(CARD(n) && number >= 0 && number < NINPUT ? input_level(number) : -1, "%d,%d", n, number);
}

API int adt8960_write_bit(int n, int number, int value)
{
    card_t *c = (begin(), CARD(n));
    int ok = c && number >= 0 && number < NOUTPUT;
    if (ok)
        c->out[number] = value;
    return TR(ok ? 0 : 1, "%d,%d,%d", n, number, value);
}

API int adt8960_get_out(int n, int number)
{
    card_t *c = (begin(), CARD(n));
    return TR(c && number >= 0 && number < NOUTPUT ? c->out[number] : -1, "%d,%d", n, number);
}

API int adt8960_set_delay_time(int n, int time)
{
    card_t *c = (begin(), CARD(n));
    if (c)
        c->delay_end = now() + time / 8e6;
    return TR(c ? 0 : 1, "%d,%d", n, time);
}

API int adt8960_get_delay_status(int n)
{
    card_t *c = (begin(), CARD(n));
    return TR(c ? now() < c->delay_end : -1, "%d", n);
}

/* ---- handwheel ---- */

API int adt8960_manual_pmove(int n, int axis, int pulse)
{
    GET_AXIS(a, n, axis)
    if (a)
        a->manual = 1;
    return TR(a ? 0 : 1, "%d,%d,%d", n, axis, pulse);
}

API int adt8960_manual_continue(int n, int axis)
{
    GET_AXIS(a, n, axis)
    if (a)
        a->manual = 2;
    return TR(a ? 0 : 1, "%d,%d", n, axis);
}

API int adt8960_manual_disable(int n, int axis)
{
    GET_AXIS(a, n, axis)
    if (a)
        a->manual = 0;
    return TR(a ? 0 : 1, "%d,%d", n, axis);
}

/* ---- latch: triggered by the axis's STOP1 input at the given level ---- */

API int adt8960_set_lock_position(int n, int axis, int mode, int regi, int logic)
{
    GET_AXIS(a, n, axis)
    if (a) {
        a->lock_mode = mode;
        a->lock_regi = regi;
        a->lock_logic = logic;
        a->lock_status = 0;
    }
    return TR(a ? 0 : 1, "%d,%d,%d,%d,%d", n, axis, mode, regi, logic);
}

API int adt8960_clr_lock_status(int n, int axis)
{
    GET_AXIS(a, n, axis)
    if (a)
        a->lock_mode = a->lock_status = 0;
    return TR(a ? 0 : 1, "%d,%d", n, axis);
}

/* ---- FIFO ---- */

static int fifo_push(int n, int k, const int *axis, const int *pulse, int speed)
{
    card_t *c = CARD(n);
    entry_t *e;
    int i;
    if (!c || !valid_axes(k, axis) || c->fifo_words + k + 2 > FIFO_WORDS)
        return 1;
    e = &c->fifo[(c->fifo_head + c->fifo_len) % FIFO_ENTRIES];
    e->n = k;
    e->speed = speed;
    for (i = 0; i < k; i++) {
        e->axis[i] = axis[i];
        e->pulse[i] = pulse[i];
    }
    c->fifo_len++;
    c->fifo_words += k + 2;
    if (!c->fifo_running)
        fifo_start_next(c, now());
    return 0;
}

API int adt8960_fifo_inp_move1(int n, int a1, int p1, int speed)
{
    int ax[] = {a1}, p[] = {p1};
    begin();
    return TR(fifo_push(n, 1, ax, p, speed), "%d,%d,%d,%d", n, a1, p1, speed);
}

API int adt8960_fifo_inp_move2(int n, int a1, int a2, int p1, int p2, int speed)
{
    int ax[] = {a1, a2}, p[] = {p1, p2};
    begin();
    return TR(fifo_push(n, 2, ax, p, speed), "%d,%d,%d,%d,%d,%d", n, a1, a2, p1, p2, speed);
}

API int adt8960_fifo_inp_move3(int n, int a1, int a2, int a3, int p1, int p2, int p3, int speed)
{
    int ax[] = {a1, a2, a3}, p[] = {p1, p2, p3};
    begin();
    return TR(fifo_push(n, 3, ax, p, speed), "%d,%d,%d,%d,%d,%d,%d,%d", n, a1, a2, a3, p1, p2, p3, speed);
}

API int adt8960_fifo_inp_move4(int n, int a1, int a2, int a3, int a4, int p1, int p2, int p3, int p4, int speed)
{
    int ax[] = {a1, a2, a3, a4}, p[] = {p1, p2, p3, p4};
    begin();
    return TR(fifo_push(n, 4, ax, p, speed), "%d,%d,%d,%d,%d,%d,%d,%d,%d,%d", n, a1, a2, a3, a4, p1, p2, p3,
              p4, speed);
}

API int adt8960_fifo_inp_move5(int n, int a1, int a2, int a3, int a4, int a5, int p1, int p2, int p3, int p4,
                               int p5, int speed)
{
    int ax[] = {a1, a2, a3, a4, a5}, p[] = {p1, p2, p3, p4, p5};
    begin();
    return TR(fifo_push(n, 5, ax, p, speed), "%d,%d,%d,%d,%d,%d,%d,%d,%d,%d,%d,%d", n, a1, a2, a3, a4, a5, p1,
              p2, p3, p4, p5, speed);
}

API int adt8960_fifo_inp_move6(int n, int p1, int p2, int p3, int p4, int p5, int p6, int speed)
{
    int p[] = {p1, p2, p3, p4, p5, p6};
    begin();
    return TR(fifo_push(n, 6, ALL, p, speed), "%d,%d,%d,%d,%d,%d,%d,%d", n, p1, p2, p3, p4, p5, p6, speed);
}

API int adt8960_read_fifo_full(int n)
{
    card_t *c = (begin(), CARD(n));
    return TR(c ? c->fifo_words + 8 > FIFO_WORDS : -1, "%d", n);
}

API int adt8960_read_fifo_empty(int n)
{
    card_t *c = (begin(), CARD(n));
    return TR(c ? c->fifo_len == 0 : -1, "%d", n);
}

API int adt8960_read_fifo_count(int n, int *count)
{
    card_t *c = (begin(), CARD(n));
    if (c)
        *count = c->fifo_words;
    return TR(c ? 0 : 1, "%d,->%d", n, c ? c->fifo_words : 0);
}

API int adt8960_reset_fifo(int n)
{
    card_t *c = (begin(), CARD(n));
    int i;
    if (c && c->fifo_running) {
        entry_t *e = &c->fifo[c->fifo_head];
        for (i = 0; i < e->n; i++)
            halt(&c->ax[e->axis[i]], now());
    }
    if (c)
        fifo_clear(c);
    return TR(c ? 0 : 1, "%d", n);
}

/* ---- homing: the home switch sits at logical position 0 ---- */

API int adt8960_SetHomeMode_Ex(int n, int axis, int v1, int v2, int v3, int v4, int v5, int v6, int v7)
{
    GET_AXIS(a, n, axis)
    int v[] = {v1, v2, v3, v4, v5, v6, v7};
    if (a)
        memcpy(a->home_mode, v, sizeof v);
    return TR(a ? 0 : 1, "%d,%d,%d,%d,%d,%d,%d,%d,%d", n, axis, v1, v2, v3, v4, v5, v6, v7);
}

API int adt8960_SetHomeSpeed_Ex(int n, int axis, int v1, int v2, int v3, int v4, int v5)
{
    GET_AXIS(a, n, axis)
    int v[] = {v1, v2, v3, v4, v5};
    if (a)
        memcpy(a->home_speed, v, sizeof v);
    return TR(a ? 0 : 1, "%d,%d,%d,%d,%d,%d,%d", n, axis, v1, v2, v3, v4, v5);
}

API int adt8960_HomeProcess_Ex(int n, int axis)
{
    GET_AXIS(a, n, axis)
    if (a) {
        double t = now();
        start(a, -lround(a->cmd + offset(a, t)), a->home_speed[1], 1, t);
        a->moving = 1; /* even when already at 0, so that the end of homing is seen */
        a->homing = 1;
        a->home_status = 1;
    }
    return TR(a ? 0 : 1, "%d,%d", n, axis);
}

API int adt8960_GetHomeStatus_Ex(int n, int axis)
{
    GET_AXIS(a, n, axis)
    return TR(a ? a->home_status : -1, "%d,%d", n, axis);
}
