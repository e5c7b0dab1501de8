/* Stands in for the truck's meter interface on its serial port (EnergyTrac's MSComm1, see
 * stubs/MSComm): a two-register meter with a MID:COM SmartLink, an eCount or a MID:COM 8000 in
 * front, answering that interface's commands as EnergyTrac sends and parses them. It makes a
 * pseudo-terminal and links its name to PORT (point $MSCOMM_COM1 at PORT). Each register runs a
 * delivery up to its preset at RATE units a second (-r, default 10); its totalizer grows by each
 * finished delivery and is kept, in hundredths, in STATE.
 *
 *   -t 1 SmartLink  one-letter commands: X status ("X" and R running, P a delivery to read, I
 *                   idle); A / B and six digits (hundredths) preset and start register 1 / 2,
 *                   answered with the six digits; M stops and reads both registers ("M", date
 *                   and time MMDDYYHHMM, per register a 10-character name and 8 digits in
 *                   hundredths: 47 characters); F finishes the delivery into the totalizers; T
 *                   the totalizers (register 1 at 30-37, register 2 at 46-53, tenths); O switches
 *                   the SmartLink off (answered "O"; the deliveries go into the totalizers, the
 *                   port's link is removed and the stand-in ends).
 *   -t 3 eCount     bytes 31 2 / 31 3 select register 1 / 2; then one command, no line end:
 *                   P the product list ("P", codes 01-99, "|"); E<product 2><preset 5, tenths>
 *                   <3> enters host mode and authorizes the delivery ("E|"), which starts
 *                   flowing at the next status request (the driver pumps once the screen
 *                   waits for the delivery); J the status, six
 *                   bytes: flags (128 host mode, 64 ticket pending, 32 delivery active, 16
 *                   flowing, 8 valves open, 4 preset), the delivered volume in BCD (digits
 *                   1-2, 3-4, 5-6, then the tenths in the high half) and 0; at the preset the
 *                   flow stops, the valves close a second later and a second after that the
 *                   delivery ends into the totalizer with its ticket pending; K stops the flow
 *                   ("K|"), N ends the delivery ("N|"); T the delivery record (fields at 2
 *                   start and 14 end time MMDDYYHHMM, 26 product, 30 truck, 36 driver, 42
 *                   sale number, 50 net and 60 gross volume, 70 totalizer, in hundredths, 8
 *                   digits); X0 takes the ticket and leaves host mode ("X1|").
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
 * usage: meter PORT STATE [-t 1|3|4] [-r rate] */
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
    int phase;        /* eCount: 0 idle, 1 flowing, 2 valves closing, 3 stopped, 4 ticket pending, 5 authorized */
    double phase_at;  /* eCount: clock when the phase began */
    int host;         /* eCount: in host mode */
    char product[3];  /* eCount: product code of the delivery */
    time_t ended;     /* eCount: end of the last delivery */
} Register;

static Register reg[3];
static long total[3];            /* totalizers, hundredths */
static int master = -1, type = 1, selected = 1;
static double rate = 10.0;
static const char *state_path, *port_path;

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
    case 'O':
        /* switched off: what was delivered is kept, the port goes and the stand-in ends */
        finish(1); finish(2); send_text("O\r\n");
        unlink(port_path);
        exit(0);
    }
}

/* ---- eCount: a byte pair selects the register, then one command ---- */

/* the delivery goes into the totalizer, its ticket pending until the host takes it (X0) */
static void end_delivery(Register *r, int n)
{
    stop(n);
    total[n] += r->delivered;
    r->sale++;
    r->phase = 4;
    r->ended = time(NULL);
    save_state();
}

static void ecount_update(int n)
{
    Register *r = &reg[n];
    if (r->phase == 1 && flow(r)) { r->phase = 2; r->phase_at = now(); }
    if (r->phase == 2 && now() - r->phase_at >= 1) { r->phase = 3; r->phase_at = now(); }
    if (r->phase == 3 && r->preset > 0 && r->delivered >= r->preset && now() - r->phase_at >= 1) end_delivery(r, n);
}

static int bcd(long v) { return (int)((v / 10 % 10) << 4 | v % 10); }

static void ecount(const char *cmd)
{
    Register *r = &reg[selected];
    char reply[256], start_at[16], end_at[16];
    unsigned char status[6];
    int i, flags;
    long tenths;
    ecount_update(selected);
    switch (cmd[0]) {
    case 'P':
        strcpy(reply, "P");
        for (i = 1; i <= 99; i++) sprintf(reply + strlen(reply), "%02d", i);
        strcat(reply, "|");
        send_text(reply);
        break;
    case 'E':
        memcpy(r->product, cmd + 1, 2);
        r->product[2] = 0;
        { char preset[6]; memcpy(preset, cmd + 3, 5); preset[5] = 0; r->preset = atol(preset) * 10; }
        r->delivered = 0;
        r->host = 1;
        r->phase = 5;
        send_text("E|");
        break;
    case 'J':
        if (r->phase == 5) { start(selected, r->preset); r->phase = 1; }
        flags = (r->host ? 128 : 0) | (r->phase == 4 ? 64 : 0) | (r->phase >= 1 && r->phase <= 3 ? 32 : 0) |
                (r->phase == 1 ? 16 : 0) | (r->phase == 1 || r->phase == 2 ? 8 : 0) | (r->phase && r->preset ? 4 : 0);
        tenths = r->delivered / 10;
        status[0] = (unsigned char)flags;
        status[1] = (unsigned char)bcd(tenths / 100000);
        status[2] = (unsigned char)bcd(tenths / 1000);
        status[3] = (unsigned char)bcd(tenths / 10);
        status[4] = (unsigned char)(tenths % 10 << 4);
        status[5] = 0;
        usleep(20000);
        if (write(master, status, 6) < 0) perror("meter");
        break;
    case 'K':
        if (r->phase == 1 || r->phase == 2) { stop(selected); r->phase = 3; r->phase_at = now(); }
        send_text("K|");
        break;
    case 'N':
        if (r->phase >= 1 && r->phase <= 3) end_delivery(r, selected);
        send_text("N|");
        break;
    case 'T':
        {
            time_t t = (time_t)r->started;
            strftime(start_at, sizeof start_at, "%m%d%y%H%M", localtime(&t));
            t = r->ended ? r->ended : time(NULL);
            strftime(end_at, sizeof end_at, "%m%d%y%H%M", localtime(&t));
        }
        snprintf(reply, sizeof reply, "T%-10s  %-10s  %-2s  %-4s  %-4s  %06ld  %08ld  %08ld  %08ld|",
                 r->started ? start_at : "", r->started ? end_at : "", r->product, "", "", r->sale,
                 r->delivered, r->delivered, total[selected]);
        send_text(reply);
        break;
    case 'X':
        if (r->phase == 4 || r->phase == 5) { r->phase = 0; r->delivered = r->preset = 0; }
        r->host = 0;
        send_text("X1|");
        break;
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
        else { fprintf(stderr, "usage: %s PORT STATE [-t 1|3|4] [-r rate]\n", argv[0]); return 2; }
    }
    if (argc - optind != 2 || (type != 1 && type != 3 && type != 4) || rate <= 0) {
        fprintf(stderr, "usage: %s PORT STATE [-t 1|3|4] [-r rate]\n", argv[0]);
        return 2;
    }
    state_path = argv[optind + 1];
    port_path = argv[optind];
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
        if (type == 3)
            for (i = 1; i <= 2; i++) ecount_update(i);
        if (ready <= 0) continue;
        ssize_t n = read(master, in, sizeof in);
        if (n < 0) { if (errno == EINTR || errno == EIO || errno == EAGAIN) { usleep(10000); continue; } break; }
        if (now() - last > 0.5) line_len = 0;
        last = now();
        for (i = 0; i < n; i++) {
            char c = (char)in[i];
            if (type == 1) { smartlink(c); continue; }
            if (type == 3) {
                if (c == 31) { line_len = 0; line[line_len++] = c; continue; }
                if (line_len == 1 && line[0] == 31) { selected = c == 3 ? 2 : 1; line_len = 0; continue; }
                line[line_len++] = c;
                line[line_len] = 0;
                if (strchr("PJKNT", line[0]) || (line[0] == 'E' && line_len == 11) || (line[0] == 'X' && line_len == 2)) {
                    ecount(line);
                    line_len = 0;
                } else if (!strchr("EX", line[0]) || line_len >= 11) line_len = 0;
                continue;
            }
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
