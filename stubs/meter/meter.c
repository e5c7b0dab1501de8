/* Stands in for the truck's meter interface on its serial port (EnergyTrac's MSComm1, see
 * stubs/MSComm): a two-register meter with a MID:COM SmartLink or a MID:COM 8000 in front,
 * answering that interface's commands as EnergyTrac sends and parses them (an eCount, meter type
 * 3, is not answered yet). It makes a pseudo-terminal and links its name to PORT (point
 * $MSCOMM_COM1 at PORT). Each register runs a
 * delivery up to its preset at RATE units a second (-r, default 10); its totalizer grows by each
 * finished delivery and is kept, in hundredths, in STATE.
 *
 *   -t 1 SmartLink  one-letter commands: X status ("X" and R running, P a delivery to read, I
 *                   idle); A / B and six digits (hundredths) preset and start register 1 / 2,
 *                   answered with the six digits; M stops and reads both registers ("M", date
 *                   and time MMDDYYHHMM, per register a 10-character name and 8 digits in
 *                   hundredths: 47 characters); F finishes the delivery into the totalizers; T
 *                   the totalizers (register 1 at 30-37, register 2 at 46-53, tenths); O off.
 *   -t 4 8000       lines ending in CR LF: 1 / 2 select the register, P<8 digits> the preset
 *                   (tenths), GOGO resets and starts ("R"; "D" once the preset is reached), Q
 *                   the delivery (CR-separated lines: date, time and net volume at 21-30, ...,
 *                   sale number), T (at once, with or without the line's end) the totalizers
 *                   (tenths, register 1 at 4-13, 2 at 16-25), Z ends the delivery.
 *
 * A delivery with no preset runs until it is read (M), ended (Z) or the meter is switched
 * off (O). Text arriving after a pause of half a second starts a new line, as the interfaces
 * drop a partial command after their time-out.
 *
 * usage: meter PORT STATE [-t 1|4] [-r rate] */
#define _GNU_SOURCE
#include <errno.h>
#include <fcntl.h>
#include <poll.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/time.h>
#include <termios.h>
#include <time.h>
#include <unistd.h>

typedef struct {
    long preset;      /* hundredths; 0 none */
    long delivered;   /* hundredths, as of the last update */
    int running;      /* flowing */
    int done;         /* a delivery waits to be read */
    double started;   /* clock at start */
    long sale;        /* sale number of the last delivery */
} Register;

static Register reg[3];
static long total[3];            /* totalizers, hundredths */
static int master = -1, type = 1, selected = 1;
static double rate = 10.0;
static const char *state_path;

static double now(void)
{
    struct timeval tv;
    gettimeofday(&tv, NULL);
    return tv.tv_sec + tv.tv_usec / 1e6;
}

static void send_text(const char *s)
{
    size_t n = strlen(s);
    usleep(20000);   /* the interface's turnaround before it answers */
    while (n > 0) {
        ssize_t w = write(master, s, n);
        if (w < 0) { if (errno == EINTR || errno == EAGAIN) continue; return; }
        s += w; n -= (size_t)w;
    }
}

static void load_state(void)
{
    FILE *f = fopen(state_path, "r");
    if (!f) return;
    if (fscanf(f, "%ld %ld %ld %ld", &total[1], &total[2], &reg[1].sale, &reg[2].sale) < 2) total[1] = total[2] = 0;
    fclose(f);
}

static void save_state(void)
{
    FILE *f = fopen(state_path, "w");
    if (!f) { perror(state_path); return; }
    fprintf(f, "%ld %ld %ld %ld\n", total[1], total[2], reg[1].sale, reg[2].sale);
    fclose(f);
}

/* brings a running register's delivery up to the clock; returns 1 when it just reached its preset */
static int flow(Register *r)
{
    if (!r->running) return 0;
    r->delivered = (long)((now() - r->started) * rate * 100);
    if (r->preset > 0 && r->delivered >= r->preset) {
        r->delivered = r->preset;
        r->running = 0;
        r->done = 1;
        return 1;
    }
    return 0;
}

static void start(int n, long preset)
{
    reg[n].preset = preset;
    reg[n].delivered = 0;
    reg[n].running = 1;
    reg[n].done = 0;
    reg[n].started = now();
}

static void stop(int n)
{
    flow(&reg[n]);
    if (reg[n].running) { reg[n].running = 0; reg[n].done = 1; }
}

/* the delivery goes into the totalizer and the register is cleared */
static void finish(int n)
{
    stop(n);
    if (reg[n].done || reg[n].delivered) {
        total[n] += reg[n].delivered;
        reg[n].sale++;
    }
    reg[n].delivered = reg[n].preset = 0;
    reg[n].done = 0;
    save_state();
}

static void stamp(char *out, size_t size, const char *format)
{
    time_t t = time(NULL);
    strftime(out, size, format, localtime(&t));
}

/* ---- SmartLink: one letter a command ---- */

static int preset_for = 0, preset_digits = 0;
static char digits[7];

static void smartlink(char c)
{
    char reply[128], when[16];
    if (preset_for) {
        if (c < '0' || c > '9') { preset_for = 0; return; }
        digits[preset_digits++] = c;
        if (preset_digits == 6) {
            digits[6] = 0;
            start(preset_for, atol(digits));
            snprintf(reply, sizeof reply, "%s\r\n", digits);
            send_text(reply);
            preset_for = 0;
        }
        return;
    }
    switch (c) {
    case 'X':
        flow(&reg[1]); flow(&reg[2]);
        send_text(reg[1].running || reg[2].running ? "XR\r\n" : reg[1].done || reg[2].done ? "XP\r\n" : "XI\r\n");
        break;
    case 'A': case 'B': preset_for = c - 'A' + 1; preset_digits = 0; break;
    case 'M':
        stop(1); stop(2);
        stamp(when, sizeof when, "%m%d%y%H%M");
        snprintf(reply, sizeof reply, "M%s%-10s%08ld%-10s%08ld\r\n", when, "REGISTER 1", reg[1].delivered, "REGISTER 2", reg[2].delivered);
        send_text(reply);
        break;
    case 'F': finish(1); finish(2); send_text("F\r\n"); break;
    case 'T':
        flow(&reg[1]); flow(&reg[2]);
        stamp(when, sizeof when, "%m%d%y%H%M");
        snprintf(reply, sizeof reply, "T%s%-10s%08ld%08ld%-8s%08ld\r\n", when, "REGISTER 1", reg[1].delivered,
                 (total[1] + reg[1].delivered) / 10, "REG 2", (total[2] + reg[2].delivered) / 10);
        send_text(reply);
        break;
    case 'O': stop(1); stop(2); send_text("O\r\n"); break;
    }
}

/* ---- 8000: lines ---- */

static void m8000(const char *line)
{
    char reply[256], date[8], hm[8];
    if (!strcmp(line, "1") || !strcmp(line, "2")) selected = line[0] - '0';
    else if (line[0] == 'P') reg[selected].preset = atol(line + 1) * 10;
    else if (!strcmp(line, "GOGO")) { start(selected, reg[selected].preset); send_text("R\r\n"); }
    else if (!strcmp(line, "Z")) finish(selected);
    else if (!strcmp(line, "Q")) {
        Register *r = &reg[selected];
        flow(r);
        stamp(date, sizeof date, "%m%d%y");
        stamp(hm, sizeof hm, "%H%M");
        snprintf(reply, sizeof reply, "Q  %s  %s     %8ld.%ld\rGROSS %8ld.%ld\rPRESET %8ld.%ld\rREGISTER %d\rSALE\r%06ld",
                 date, hm, r->delivered / 100, r->delivered / 10 % 10, r->delivered / 100, r->delivered / 10 % 10,
                 r->preset / 100, r->preset / 10 % 10, selected, r->sale + 1);
        send_text(reply);
        if (r->done) finish(selected);
    } else if (!strcmp(line, "T")) {
        snprintf(reply, sizeof reply, "T  %010ld  %010ld\r\n", total[1] / 10, total[2] / 10);
        send_text(reply);
    }
}

int main(int argc, char **argv)
{
    static char line[512];
    size_t line_len = 0;
    unsigned char in[4096];
    int slave, opt, i;
    double last = 0;
    struct termios tio;

    while ((opt = getopt(argc, argv, "t:r:")) != -1) {
        if (opt == 't') type = atoi(optarg);
        else if (opt == 'r') rate = atof(optarg);
        else { fprintf(stderr, "usage: %s PORT STATE [-t 1|4] [-r rate]\n", argv[0]); return 2; }
    }
    if (argc - optind != 2 || (type != 1 && type != 4) || rate <= 0) {
        fprintf(stderr, "usage: %s PORT STATE [-t 1|4] [-r rate]\n", argv[0]);
        return 2;
    }
    state_path = argv[optind + 1];
    load_state();

    master = posix_openpt(O_RDWR | O_NOCTTY);
    if (master < 0 || grantpt(master) || unlockpt(master)) { perror("pty"); return 1; }
    /* the meter's end keeps the line open, so the program may open and close its port at will */
    slave = open(ptsname(master), O_RDWR | O_NOCTTY);
    tcgetattr(slave, &tio);
    cfmakeraw(&tio);
    tcsetattr(slave, TCSANOW, &tio);
    unlink(argv[optind]);
    if (symlink(ptsname(master), argv[optind])) { perror(argv[optind]); return 1; }
    fprintf(stderr, "meter: %s -> %s (type %d)\n", argv[optind], ptsname(master), type);

    for (;;) {
        struct pollfd p = { master, POLLIN, 0 };
        int ready = poll(&p, 1, 100);
        /* the 8000 says when a delivery has reached its preset */
        if (type == 4)
            for (i = 1; i <= 2; i++)
                if (flow(&reg[i])) send_text("D\r\n");
        if (ready <= 0) continue;
        ssize_t n = read(master, in, sizeof in);
        if (n < 0) { if (errno == EINTR || errno == EIO || errno == EAGAIN) { usleep(10000); continue; } break; }
        if (now() - last > 0.5) line_len = 0;
        last = now();
        for (i = 0; i < n; i++) {
            char c = (char)in[i];
            if (type == 1) { smartlink(c); continue; }
            /* the 8000 answers T at once, with or without the line's end */
            if (type == 4 && c == 'T' && line_len == 0) { m8000("T"); continue; }
            if (c == '\r' || c == '\n') {
                line[line_len] = 0;
                if (line_len) m8000(line);
                line_len = 0;
            } else if (line_len < sizeof line - 1) line[line_len++] = c;
        }
    }
    return 0;
}
