/* Stands in for the LCR electronic register and its driver DLLs: LCLCP32.dll (LCP link: install,
 * product information), LCLP0232.dll (LCP02: fields, status, commands) and LCLCPF32.dll (the
 * LCR600 file server). One emulated LCR600 answers on one node: its field table and values
 * (kept per index bank), security level and passwords, status and delivery registers, the
 * commands that drive a delivery, the values it computes, and the SLF files it keeps.
 *
 * The register's settings and files are kept in the file named by LCP_STATE (default
 * ~/.lcp/lcr600.state), loaded on first use and written back when a session closes; a new register
 * answers on node LCP_NODE (default 250) and delivers LCP_FLOW units a second (default 1). What its printer prints is added to the state file's name
 * with ".printer" (~/.lcp/lcr600.state.printer); a file named with ".switch" turns the driver's switch to
 * PRINT. Built into liblcp.so; the three DLL names are
 * mapped to it by LCRComm.dll.config, and LCLCP32.dll and LCLP0232.dll by RenroRia.dll.config. */
#include <math.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/stat.h>
#include <time.h>
#include "lcp_fields.h"

#define EXPORT __attribute__((visibility("default")))
typedef uint8_t u8;
typedef uint16_t u16;

/* LCP02 return codes (the LCR protocol's numbers) */
enum {
    OK = 0, RD_NOTSET = 35, RD_COMMANDNUM = 36, RD_DEVICEADDR = 37, RD_BAUDRATE = 44,
    RT_PARAMLIMIT = 68, RA_OPEN = 80, RA_DEVICE = 84, RA_FIELDNUM = 85, RA_NODEVICES = 88,
    RA_NOTOPENED = 94, RG_FIELDRANGE = 113, RG_FIELDNOTUSED = 118,
    RG_BADSTATE = 120, PROTECTED = 210
};
/* SLF return codes of the file server */
enum { SLF_OK = 0, SLF_PARAMETER = 1, SLF_OPEN = 2, SLF_FILENOTFOUND = 9, SLF_RECORDNOTFOUND = 10,
       SLF_NOHANDLES = 13, SLF_DUPLICATEKEY = 15, SLF_NOTFINALIZED = 36 };

/* machine status byte: switch position bits 0-2, printing bit 3, state bits 4-6 */
enum { SW_RUN = 1, SW_STOP = 2, SW_PRINT = 3, SW_SPRINT = 4, SW_CALIBRATE = 5 };
enum { ST_RUN = 0x00, ST_STOP = 0x10, ST_END_DELIVERY = 0x20, ST_SHIFT = 0x40, ST_CALIBRATE = 0x50,
       ST_WAIT_NO_FLOW = 0x60 };
enum { CMD_RUN, CMD_STOP, CMD_END_DELIVERY, CMD_PRINT, CMD_START_CAL, CMD_END_CAL };

#define FSZ 32          /* bytes kept per field value */
#define MAXSLOT 170     /* largest bank: 17 tax categories x 10 tax IDs */
#define FLOW_PER_SEC (getenv("LCP_FLOW") && atof(getenv("LCP_FLOW")) > 0 ? atof(getenv("LCP_FLOW")) : 1.0)
                            /* the pump delivers one unit a second, or LCP_FLOW */
#define PROBE_TEMP 60.0     /* what the temperature probe reads before the offset */
#define PRINT_SECONDS 2.0
#define MAX_FILES 32
#define MAX_KEYS 8

#pragma pack(push, 1)
typedef struct { int32_t version; u8 ipv4[4]; } LCPIP_ADDR;
typedef struct { u16 deliveryCode; u16 deliveryStatus; u8 printerStatus; } LCRStatus;
typedef struct {
    u16 version; int32_t totalRecords; int32_t numRecords; u16 fileID; u16 numKeys; u16 recSize;
    int16_t fileType; u8 encrypted; u8 publicKey[12]; char name[41];
} SLFFileInformation;
#pragma pack(pop)

/* What the register keeps across sessions (written to the state file as is). */
static struct device {
    int version;
    u8 node;
    u8 level;                     /* current security level */
    char password[2][FSZ];        /* unlocked (2) and weights & measures (3) passwords */
    char pending_old[2][FSZ];
    double clock_offset;          /* register clock minus host clock, seconds */
    double temp_offset;
    double gross_total, net_total;
    u8 val[NUM_FIELDS][MAXSLOT][FSZ];
} dev;

/* What one delivery and the link keep while the program runs. */
static struct {
    int active, flowing, calibrating;
    double gross, base, t0, preset, cal_gross, cal_seconds;
    u8 sw, state;
    double print_until; u8 print_kind;
} run;

static struct {
    int installed, ip, opened, fs_session, known_ok;
    u8 baud; int have_link;
} link_;

static struct slf_file {
    int used, finalized, nkeys, nrec, handles;
    char name[224];
    int16_t type; u16 recsize; u8 encrypt; u8 pubkey[12]; char desc[41]; u16 fileid;
    struct { u8 type; u16 offset, size; } keys[MAX_KEYS];
    u8 *recs;
} files[MAX_FILES];

static const struct field_def *def_of[NUM_FIELDS];
static char state_path[512];
static int loaded;

static double now(void)
{
    struct timespec ts;
    clock_gettime(CLOCK_MONOTONIC, &ts);
    return ts.tv_sec + ts.tv_nsec / 1e9;
}

/* ---- value coding ------------------------------------------------------------------------ */

static int value_size(int f)
{
    int t = def_of[f]->type;
    if (t == 0) return FSZ;
    if (t == 1) return 2;
    if (t == 2 || t == 3) return 9;
    if (t >= 10 && t < 80) return f == F_taxcategoryidtaxtype ? 2 : 1;
    return 4;
}

static int32_t get_i32(const u8 *p) { int32_t v; memcpy(&v, p, 4); return v; }
static void put_i32(u8 *p, int32_t v) { memcpy(p, &v, 4); }
static float get_f(const u8 *p) { float v; memcpy(&v, p, 4); return v; }
static void put_f(u8 *p, float v) { memcpy(p, &v, 4); }
static int16_t get_i16(const u8 *p) { int16_t v; memcpy(&v, p, 2); return v; }

static void encode(int f, u8 *p, const char *text)
{
    int t = def_of[f]->type;
    int16_t s;
    memset(p, 0, FSZ);
    if (t == 0 || t == 2 || t == 3) strncpy((char *)p, text, FSZ - 1);
    else if (t == 1) { s = (int16_t)atoi(text); memcpy(p, &s, 2); }
    else if (t == 4 || t == 5) put_i32(p, atoi(text));
    else if (t >= 10 && t < 80) p[0] = (u8)atoi(text);
    else put_f(p, (float)atof(text));
}

/* ---- banks ------------------------------------------------------------------------------- */

static int byte_of(int f) { return dev.val[f][0][0]; }

static int slot_of(int f)
{
    int cal = byte_of(F_LCRF_CalibrationNumber_NE), tax = byte_of(F_POS_TAX_CATEGORY_NUMBER);
    int cash = byte_of(F_LCRF_POSCashDiscountNumber), vol = byte_of(F_LCRF_POSVolumeDiscountNumber);
    switch (def_of[f]->bank) {
    case B_C: return cal;
    case B_L: return cal * 10 + byte_of(F_SELECTED_LINEARIZATION_POINT_NUMBER);
    case B_P: return get_i16(dev.val[F_LCRF_POSProductNumber][0]);
    case B_T: return tax;
    case B_I: return tax * 10 + byte_of(F_LCRF_POSTaxCategory);
    case B_D: return cash;
    case B_DI: return cash * 4 + byte_of(F_POSCashInterval);
    case B_V: return vol;
    case B_VI: return vol * 4 + byte_of(F_POS_VOL_INTERVAL);
    case B_M: return byte_of(F_LCRF_POSMiscChargeNumber);
    case B_B: return byte_of(F_COMPUTER_BAUD_RATE_SELECTION);
    case B_A: return byte_of(F_LCR_AUTO_QUANTITY_AIR_DELAY_FLOAT_FIELD);
    case B_H: return byte_of(F_HEADER);
    default: return 0;
    }
}

static u8 *cell(int f) { return dev.val[f][slot_of(f)]; }

/* the highest index each selector takes */
static int selector_max(enum bank b)
{
    switch (b) {
    case B_SC: return 15; case B_SL: case B_SI: case B_SB: case B_SA: return 9; case B_SP: return 100;
    case B_SH: return 11;
    case B_SDI: case B_SVI: return 3;
    case B_ST: case B_SD: case B_SV: case B_SM: return 16;
    default: return -1;
    }
}

/* ---- state ------------------------------------------------------------------------------- */

static void set_defaults(void)
{
    int i, f, s;
    memset(&dev, 0, sizeof dev);
    dev.version = 2;
    dev.node = getenv("LCP_NODE") && atoi(getenv("LCP_NODE")) >= 1 && atoi(getenv("LCP_NODE")) <= 250 ? atoi(getenv("LCP_NODE")) : 250;
    dev.level = 1;
    strcpy(dev.password[0], "1");
    strcpy(dev.password[1], "2");
    for (i = 0; i < (int)(sizeof field_table / sizeof field_table[0]); i++) {
        f = field_table[i].id;
        for (s = 0; s < MAXSLOT; s++) encode(f, dev.val[f][s], field_table[i].deflt);
    }
}

static void save(void)
{
    FILE *fp;
    char dir[512], *slash;
    int i;
    if (!loaded) return;
    strcpy(dir, state_path);
    if ((slash = strrchr(dir, '/')) != NULL) { *slash = 0; mkdir(dir, 0755); }
    if ((fp = fopen(state_path, "wb")) != NULL) {
        fwrite(&dev, sizeof dev, 1, fp);
        /* then the file server's SLF files, each followed by its records */
        for (i = 0; i < MAX_FILES; i++)
            if (files[i].used) {
                fwrite(&files[i], sizeof files[i], 1, fp);
                fwrite(files[i].recs, files[i].recsize, files[i].nrec, fp);
            }
        fclose(fp);
    }
}

static void load_files(FILE *fp)
{
    int i;
    for (i = 0; i < MAX_FILES; i++) {
        free(files[i].recs);
        memset(&files[i], 0, sizeof files[i]);
    }
    for (i = 0; fp && i < MAX_FILES && fread(&files[i], sizeof files[i], 1, fp) == 1; i++) {
        files[i].handles = 0;
        files[i].recs = malloc((size_t)files[i].recsize * (files[i].nrec + 1));
        if (!files[i].recs || fread(files[i].recs, files[i].recsize, files[i].nrec, fp) != (size_t)files[i].nrec) {
            free(files[i].recs);
            memset(&files[i], 0, sizeof files[i]);
            break;
        }
    }
}

/* Loads the register named by LCP_STATE the first time it is needed, or again when it names
 * another file. */
static void ensure_loaded(void)
{
    char path[512];
    const char *env = getenv("LCP_STATE"), *home = getenv("HOME");
    FILE *fp;
    int i;
    if (env && *env) snprintf(path, sizeof path, "%s", env);
    else snprintf(path, sizeof path, "%s/.lcp/lcr600.state", home ? home : ".");
    if (loaded && strcmp(path, state_path) == 0) return;
    if (!def_of[0])
        for (i = 0; i < (int)(sizeof field_table / sizeof field_table[0]); i++)
            def_of[field_table[i].id] = &field_table[i];
    strcpy(state_path, path);
    set_defaults();
    /* a new or unreadable state file gives a new register, with no files of the one before */
    fp = fopen(state_path, "rb");
    if (fp && (fread(&dev, sizeof dev, 1, fp) != 1 || dev.version != 2)) {
        set_defaults();
        fclose(fp);
        fp = NULL;
    }
    load_files(fp);
    if (fp) fclose(fp);
    dev.level = 1;      /* a register starts at delivery level */
    memset(&run, 0, sizeof run);
    run.sw = SW_STOP;
    run.state = ST_END_DELIVERY;
    loaded = 1;
}

/* ---- the delivery ------------------------------------------------------------------------ */

static double volume_scale(void) { return pow(10, 2 - byte_of(F_LCRF_Decimals_WM)); }
static double volume_of(int f) { return get_i32(cell(f)) / volume_scale(); }
static void set_volume(int f, double v) { put_i32(cell(f), (int32_t)(v * volume_scale())); }
static double temperature(void) { return PROBE_TEMP + dev.temp_offset; }

/* volume correction factor of the selected product: 1 without compensation */
static double vcf(void)
{
    if (cell(F_LCRF_CompensationType_WM)[0] == 0) return 1.0;
    return 1.0 - 0.0005 * (temperature() - get_f(cell(F_BASE_TEMP)));
}

static void advance(void)
{
    double g;
    if (!run.flowing) return;
    g = run.base + FLOW_PER_SEC * (now() - run.t0);
    if (run.preset > 0 && g >= run.preset) {
        g = run.preset;
        run.flowing = 0;
        run.state = ST_WAIT_NO_FLOW;
    }
    run.gross = g;
}

static void start_flow(void)
{
    run.base = run.gross;
    run.t0 = now();
    run.flowing = 1;
}

static void stop_flow(void)
{
    advance();
    if (run.flowing) run.cal_seconds += now() - run.t0;
    run.flowing = 0;
}

static void print_ticket(u8 kind)
{
    run.print_until = now() + PRINT_SECONDS;
    run.print_kind = kind;
}

static int printing(void) { return now() < run.print_until; }

/* The driver's switch at the register: a file named as the state file with ".switch" turns it to
 * PRINT (e.g. `touch ~/.lcp/lcr600.state.switch`), ending the delivery as END DELIVERY does. */
static u8 command(u8 cmd);
static void driver_switch(void)
{
    char path[600];
    snprintf(path, sizeof path, "%s.switch", state_path);
    if (remove(path) == 0 && run.active) command(CMD_END_DELIVERY);
}

static u8 machine_status(void)
{
    driver_switch();
    advance();
    return run.sw | run.state | (printing() ? 0x08 : 0);
}

static void fill_status(LCRStatus *st)
{
    driver_switch();
    advance();
    st->deliveryCode = (run.active ? 0x0400 : 0) | (run.flowing ? 0x0008 | 0x0004 : 0);  /* 0x4 flow active */
    st->deliveryStatus = 0;
    st->printerStatus = printing() ? (0x80 | run.print_kind) : 0;
}

static u8 command(u8 cmd)
{
    double preset, net;
    advance();
    switch (cmd) {
    case CMD_RUN:
        if (run.calibrating) return RG_BADSTATE;
        if (run.active) {
            if (run.flowing) return RG_BADSTATE;
        } else {
            /* a new delivery runs to the gross preset, or to the net preset when compensated */
            run.gross = 0;
            preset = volume_of(F_GROSS_PRESET);
            net = volume_of(F_NET_PRESET);
            if (preset <= 0 && net > 0) preset = net / vcf();
            run.preset = preset;
            run.active = 1;
        }
        start_flow();
        run.sw = SW_RUN;
        run.state = ST_RUN;
        return OK;
    case CMD_STOP:
        if (!run.active || !run.flowing) return RG_BADSTATE;
        stop_flow();
        run.sw = SW_STOP;
        run.state = ST_STOP;
        return OK;
    case CMD_END_DELIVERY:
    case CMD_PRINT:
        if (!run.active || run.calibrating) return RG_BADSTATE;
        stop_flow();
        run.active = 0;
        dev.gross_total += run.gross;
        dev.net_total += run.gross * vcf();
        put_i32(dev.val[F_SALE_NUMBER][0], get_i32(dev.val[F_SALE_NUMBER][0]) + 1);
        if (byte_of(F_LCRF_TicketRequired_WM)) {
            put_i32(dev.val[F_TICKET_NUMBER][0], get_i32(dev.val[F_TICKET_NUMBER][0]) + 1);
            print_ticket(0x01);
        }
        set_volume(F_GROSS_PRESET, 0);
        set_volume(F_NET_PRESET, 0);
        run.sw = SW_PRINT;
        run.state = ST_END_DELIVERY;
        return OK;
    case CMD_START_CAL:
        if (run.active) return RG_BADSTATE;
        run.gross = 0;
        run.preset = 0;
        run.cal_seconds = 0;
        run.active = run.calibrating = 1;
        start_flow();
        run.sw = SW_CALIBRATE;
        run.state = ST_CALIBRATE;
        return OK;
    case CMD_END_CAL:
        if (!run.calibrating) return RG_BADSTATE;
        stop_flow();
        run.cal_gross = run.gross;
        run.active = run.calibrating = 0;
        run.sw = SW_STOP;
        run.state = ST_END_DELIVERY;
        return OK;
    }
    return RD_COMMANDNUM;
}

/* ---- fields ------------------------------------------------------------------------------ */

static int not_used(int f)
{
    return def_of[f] == NULL || def_of[f]->bank == B_X || def_of[f]->security == 11;
}

static void clock_text(char *out, int date)
{
    time_t t = time(NULL) + (time_t)dev.clock_offset;
    struct tm tm;
    localtime_r(&t, &tm);
    if (!date) strftime(out, 9, "%H:%M:%S", &tm);
    else if (byte_of(F_LCRF_DateFormat_UL) == 0) strftime(out, 9, "%m/%d/%y", &tm);
    else strftime(out, 9, "%d/%m/%y", &tm);
}

static u8 get_field(int f, u8 *out)
{
    struct tm tm;
    time_t t;
    if (f >= NUM_FIELDS) return RA_FIELDNUM;
    if (not_used(f)) return RG_FIELDNOTUSED;
    memset(out, 0, FSZ);
    advance();
    t = time(NULL) + (time_t)dev.clock_offset;
    localtime_r(&t, &tm);
    switch (f) {
    case F_DATE: clock_text((char *)out, 1); return OK;
    case F_TIME: clock_text((char *)out, 0); return OK;
    case F_CALENDAR_MONTH: out[0] = tm.tm_mon + 1; return OK;
    case F_CALENDAR_DAY: out[0] = tm.tm_mday; return OK;
    case F_CALENDAR_HOUR: out[0] = tm.tm_hour; return OK;
    case F_CALENDAR_MINUTE: out[0] = tm.tm_min; return OK;
    case F_CALENDAR_SECOND: out[0] = tm.tm_sec; return OK;
    case F_GROSS_VOLUME: put_i32(out, (int32_t)(run.gross * volume_scale())); return OK;
    case F_NET_VOLUME: put_i32(out, (int32_t)(run.gross * vcf() * volume_scale())); return OK;
    case F_FLOW_RATE_NOW: put_f(out, run.flowing ? FLOW_PER_SEC * 60 : 0); return OK;
    case F_GROSS_TOTALIZER: put_i32(out, (int32_t)(dev.gross_total * volume_scale())); return OK;
    case F_NET_TOTALIZER: put_i32(out, (int32_t)(dev.net_total * volume_scale())); return OK;
    case F_LCRF_Temp_WM: put_f(out, (float)temperature()); return OK;
    case F_LCR_FIELD_SS_TEMP_OFFSET: put_f(out, (float)dev.temp_offset); return OK;
    case F_DEVICE_NETWORK_NODE_ADDRESS: out[0] = dev.node; return OK;
    case F_VOLUME_CORRECTION_FACTOR: put_f(out, (float)vcf()); return OK;
    case F_LCR_FIELD_PASSWORD: case F_PASSWORD_OLD_1: case F_PASSWORD_CHANGE_1:
    case F_PASSWORD_OLD_2: case F_PASSWORD_CHANGE_2:
        return OK;      /* passwords read back empty */
    }
    memcpy(out, cell(f), value_size(f));
    return OK;
}

/* "HH:MM[:SS]" or a date in the register's date format, as typed */
static u8 set_clock(const u8 *in, int date)
{
    char text[9];
    int a, b, c = 0, n;
    time_t t = time(NULL) + (time_t)dev.clock_offset;
    struct tm tm;
    memcpy(text, in, 8);       /* sent as typed, without a terminator */
    text[8] = 0;
    localtime_r(&t, &tm);
    n = sscanf(text, date ? "%2d/%2d/%2d" : "%2d:%2d:%2d", &a, &b, &c);
    if (date) {
        if (n != 3) return RG_FIELDRANGE;
        if (byte_of(F_LCRF_DateFormat_UL) != 0) { n = a; a = b; b = n; }
        if (a < 1 || a > 12 || b < 1 || b > 31) return RG_FIELDRANGE;
        tm.tm_mon = a - 1; tm.tm_mday = b; tm.tm_year = (c % 100) + 100;
    } else {
        if (n < 2 || a > 23 || b > 59 || c > 59) return RG_FIELDRANGE;
        tm.tm_hour = a; tm.tm_min = b; tm.tm_sec = c;
    }
    tm.tm_isdst = -1;
    dev.clock_offset = difftime(mktime(&tm), time(NULL));
    return OK;
}

/* the value the register works out when one of these fields is written */
static u8 compute(int f, const u8 *in)
{
    double price, unit, gross, p, g;
    int point;
    switch (f) {
    case F_LCRF_PricePreset:
        /* price preset: the volume the price buys at the product's unit price, tax and % tax */
        price = get_f(in);
        unit = get_f(cell(F_PER_UNIT_PRICE)) + get_f(cell(F_PER_UNIT_TAX));
        if (unit <= 0) return RT_PARAMLIMIT;
        gross = price / (unit * (1 + get_f(cell(F_PERCENT_TAX)) / 100.0));
        gross = floor(gross * volume_scale()) / volume_scale();
        if (cell(F_LCRF_CompensationType_WM)[0] == 0) { set_volume(F_GROSS_PRESET, gross); set_volume(F_NET_PRESET, 0); }
        else { set_volume(F_NET_PRESET, gross); set_volume(F_GROSS_PRESET, 0); }
        return OK;
    case F_LCRF_ProverQty_WM:
        /* the prover's quantity against the meter's gross of the last calibration run */
        p = get_f(in);
        g = run.cal_gross;
        if (p == 0) return 0xFF;    /* no prover reading: kept, nothing worked out */
        if (p < 0) return RG_FIELDRANGE;
        if (g <= 0) return RG_BADSTATE;
        put_f(cell(F_CAL_SUB_QUANTITY), (float)(get_f(cell(F_CAL_SUB_QUANTITY)) * g / p));
        put_f(cell(F_CALCULATED_METER_FACTOR), (float)(p / g));
        put_f(cell(F_METER_FACTOR_PERCENT_CHANGE), (float)((p / g - 1) * 100));
        put_f(cell(F_PROVER_VARIATION_PERCENT), (float)((g - p) / p * 100));
        put_f(cell(F_LCRF_LinearProverQty_WM), (float)p);
        if (run.cal_seconds > 0) put_f(cell(F_FLOW_RATE), (float)(g / run.cal_seconds * 60));
        return OK;
    case F_LCRF_LinearProverQty_WM:
        p = get_f(in);
        g = run.cal_gross;
        if (p == 0) return 0xFF;    /* no prover reading: kept, nothing worked out */
        if (p < 0) return RG_FIELDRANGE;
        if (g <= 0) return RG_BADSTATE;
        put_f(cell(F_PCT_ERROR), (float)((g - p) / p * 100));
        return OK;
    case F_LCRF_Temp_WM:
        dev.temp_offset = get_f(in) - PROBE_TEMP;
        return OK;
    case F_LCP_FIELD_Diag_Reg:
        /* writing 0 prints the shift ticket */
        if (in[0] != 0) return RG_FIELDRANGE;
        if (run.active) return RG_BADSTATE;
        run.sw = SW_SPRINT;
        run.state = ST_SHIFT;
        print_ticket(0x02);
        return OK;
    case F_LCRF_FactoryKey_AE:
        return PROTECTED;   /* no activation key is accepted here */
    case F_LCRF_LCRReset_FL:
        /* 0 resets: back to a new register's settings, on the same node; 1 is none */
        if (in[0] != 0) return OK;
        point = dev.node;
        set_defaults();
        dev.node = (u8)point;
        dev.level = 4;
        return OK;
    }
    return 0xFF;        /* not a computed field */
}

static u8 set_password(int f, const char *text)
{
    int i;
    switch (f) {
    case F_LCR_FIELD_PASSWORD:
        if (*text == 0) { dev.level = 1; return OK; }   /* logs out */
        for (i = 1; i >= 0; i--)
            if (strcmp(text, dev.password[i]) == 0) { dev.level = 2 + i; return OK; }
        return RD_NOTSET;
    case F_PASSWORD_OLD_1: case F_PASSWORD_OLD_2:
        i = f == F_PASSWORD_OLD_2;
        snprintf(dev.pending_old[i], FSZ, "%s", text);
        return OK;
    default:
        i = f == F_PASSWORD_CHANGE_2;
        if (strcmp(dev.pending_old[i], dev.password[i]) != 0) return RD_NOTSET;
        snprintf(dev.password[i], FSZ, "%s", text);
        dev.pending_old[i][0] = 0;
        return OK;
    }
}

static u8 set_field(int f, const u8 *in)
{
    const struct field_def *d;
    int max, v;
    u8 rc;
    if (f >= NUM_FIELDS) return RA_FIELDNUM;
    if (not_used(f)) return RG_FIELDNOTUSED;
    d = def_of[f];
    if (d->security == 9) return RD_NOTSET;   /* never editable */
    if (d->security > dev.level) return RD_NOTSET;
    if (f == F_LCR_FIELD_PASSWORD || f == F_PASSWORD_OLD_1 || f == F_PASSWORD_CHANGE_1 ||
        f == F_PASSWORD_OLD_2 || f == F_PASSWORD_CHANGE_2) {
        char text[FSZ];
        strncpy(text, (const char *)in, FSZ - 1);
        text[FSZ - 1] = 0;
        return set_password(f, text);
    }
    if (f == F_DATE || f == F_TIME) return set_clock(in, f == F_DATE);
    max = selector_max(d->bank);
    if (max >= 0 || f == F_PRODUCT_NUMBER) {
        v = d->type == 1 ? get_i16(in) : in[0];
        if (f == F_PRODUCT_NUMBER) max = 15;
        if (v < 0 || v > max) return RG_FIELDRANGE;
        /* the product chosen for delivery is also the product whose settings are shown */
        if (f == F_PRODUCT_NUMBER) dev.val[F_LCRF_CalibrationNumber_NE][0][0] = (u8)v;
    }
    if (f == F_LCRF_Decimals_WM && in[0] > 2) return RG_FIELDRANGE;
    rc = compute(f, in);
    if (rc != 0xFF) return rc;
    memset(cell(f), 0, FSZ);
    if (d->type == 0) strncpy((char *)cell(f), (const char *)in, FSZ - 1);
    else memcpy(cell(f), in, value_size(f));
    return OK;
}

/* ---- link and session -------------------------------------------------------------------- */

static u8 reach(u8 node)
{
    if (!link_.opened) return RA_NOTOPENED;
    if (node != dev.node || (link_.ip && !link_.known_ok)) return RA_DEVICE;
    return OK;
}

static int same_ip(const void *ip)
{
    const LCPIP_ADDR *a = ip;
    const char *want = getenv("LCP_DEVICE_IP");
    unsigned b[4];
    if (!want || !*want) want = "127.0.0.1";
    if (!a || sscanf(want, "%u.%u.%u.%u", &b[0], &b[1], &b[2], &b[3]) != 4) return 0;
    return a->version == 4 && a->ipv4[0] == b[0] && a->ipv4[1] == b[1] && a->ipv4[2] == b[2] && a->ipv4[3] == b[3];
}

/* LCLCP32.dll */

EXPORT u8 LCPInstall(int pid, const char *name, u8 node, const u8 *port, u8 baud, u8 txEnable, u16 timeout, u8 retries)
{
    (void)pid; (void)name; (void)node; (void)port; (void)txEnable; (void)timeout; (void)retries;
    ensure_loaded();
    if (baud > 5) return RD_BAUDRATE;
    link_.installed = link_.have_link = 1;
    link_.ip = 0;
    link_.baud = baud;
    return OK;
}

EXPORT u8 LCPIPInstall(int pid, const char *name, u8 node, u16 timeout, u8 retries, int localPort)
{
    (void)pid; (void)name; (void)node; (void)timeout; (void)retries; (void)localPort;
    ensure_loaded();
    link_.installed = link_.have_link = 1;
    link_.ip = 1;
    link_.known_ok = 0;
    return OK;
}

EXPORT u8 LCPMakeIPNodeKnown(u8 node, const void *ip, int netPort)
{
    (void)netPort;
    ensure_loaded();
    if (!link_.installed) return RA_NOTOPENED;
    link_.known_ok = node == dev.node && same_ip(ip);
    return OK;
}

/* the register answers when the link runs at the baud rate set for its first computer port */
static int answers(u8 node)
{
    if (node != dev.node) return 0;
    if (link_.ip) return link_.known_ok;
    return link_.baud == byte_of(F_COMPUTER_BAUD_RATE);
}

EXPORT u8 LCPGetProductInformation(u8 node, u8 *pid, u8 *name)
{
    ensure_loaded();
    if (!link_.installed) return RA_NOTOPENED;
    if (!answers(node)) return RA_DEVICE;
    pid[0] = 6;     /* LCR600 */
    memset(name, 0, 16);
    memcpy(name, "LCR600", 6);
    return OK;
}

EXPORT u8 LCPUninstall(void)
{
    ensure_loaded();
    if (link_.installed) save();
    link_.installed = 0;
    return OK;
}

/* LCLP0232.dll */

EXPORT u8 LCP02Open(u8 minDevice, u8 maxDevice, u8 *numDevices, u8 *devices)
{
    ensure_loaded();
    *numDevices = 0;
    /* opened without an LCPInstall: the serial link at the register's own baud rate */
    if (!link_.have_link) {
        link_.have_link = 1;
        link_.baud = byte_of(F_COMPUTER_BAUD_RATE);
    }
    if (!link_.have_link || link_.ip) return RA_OPEN;
    if (dev.node < minDevice || dev.node > maxDevice || !answers(dev.node)) return RA_NODEVICES;
    *numDevices = 1;
    devices[0] = dev.node;
    link_.opened = 1;
    return OK;
}

EXPORT u8 LCP02IPOpen(int localPort)
{
    (void)localPort;
    ensure_loaded();
    if (!link_.have_link || !link_.ip) return RA_OPEN;
    link_.opened = 1;
    return OK;
}

EXPORT u8 LCP02RegisterIPNodes(int netPort, const void *ip, int count, int node)
{
    (void)netPort; (void)count; (void)node;
    ensure_loaded();
    if (!link_.opened) return RA_NOTOPENED;
    link_.known_ok = link_.known_ok || same_ip(ip);
    return OK;
}

EXPORT u8 LCP02IPGetFieldParameter(u8 node, const void *ip, u8 which)
{
    (void)ip;
    ensure_loaded();
    if (which > 2) return RG_FIELDRANGE;
    return reach(node);
}

EXPORT u8 LCP02Close(void)
{
    ensure_loaded();
    if (link_.opened) save();
    link_.opened = 0;
    return OK;
}

EXPORT u8 LCP02GetNumFields(u8 *count)
{
    ensure_loaded();
    if (!link_.opened) return RA_NOTOPENED;
    count[0] = NUM_FIELDS;
    return OK;
}

EXPORT u8 LCP02GetFieldType(u8 *types)
{
    int f;
    ensure_loaded();
    if (!link_.opened) return RA_NOTOPENED;
    for (f = 0; f < NUM_FIELDS; f++) types[f] = def_of[f] ? def_of[f]->type : 0;
    return OK;
}

EXPORT u8 LCP02GetFieldSecurity(u8 *levels)
{
    int f;
    ensure_loaded();
    if (!link_.opened) return RA_NOTOPENED;
    for (f = 0; f < NUM_FIELDS; f++) levels[f] = not_used(f) ? 11 : def_of[f]->security;
    return OK;
}

EXPORT u8 LCP02IPMustGetField(u8 node, const void *ip, u8 field, u8 *data, u8 *devStatus, int entryDelay, int exitDelay)
{
    u8 rc;
    (void)ip; (void)entryDelay; (void)exitDelay;
    ensure_loaded();
    if ((rc = reach(node)) != OK) return rc;
    *devStatus = machine_status();
    return get_field(field, data);
}

EXPORT u8 LCP02IPSetField(u8 node, const void *ip, u8 field, const u8 *data, u8 *devStatus, u8 mode)
{
    u8 rc;
    (void)ip; (void)mode;
    ensure_loaded();
    if ((rc = reach(node)) != OK) return rc;
    if (data == NULL) return RG_FIELDRANGE;
    rc = set_field(field, data);
    *devStatus = machine_status();
    return rc;
}

EXPORT u8 LCP02IPIssueCommand(u8 node, const void *ip, u8 cmd, u8 mode)
{
    u8 rc;
    (void)ip; (void)mode;
    ensure_loaded();
    if ((rc = reach(node)) != OK) return rc;
    return command(cmd);
}

EXPORT u8 LCP02IPSetDeviceAddr(u8 node, const void *ip, u8 newNode, u8 mode)
{
    u8 rc;
    (void)ip; (void)mode;
    ensure_loaded();
    if ((rc = reach(node)) != OK) return rc;
    if (newNode < 1 || newNode > 250) return RD_DEVICEADDR;
    dev.node = newNode;
    return OK;
}

EXPORT u8 LCP02IPMustGetDeliveryStatus(u8 node, const void *ip, LCRStatus *status, u8 *devStatus, int entryDelay, int exitDelay)
{
    u8 rc;
    (void)ip; (void)entryDelay; (void)exitDelay;
    ensure_loaded();
    if ((rc = reach(node)) != OK) return rc;
    fill_status(status);
    *devStatus = machine_status();
    return OK;
}

EXPORT u8 LCP02IPMustGetStatus(u8 node, const void *ip, LCRStatus *status, u8 *devStatus, int entryDelay, int exitDelay)
{
    return LCP02IPMustGetDeliveryStatus(node, ip, status, devStatus, entryDelay, exitDelay);
}

EXPORT u8 LCP02IPMustGetSecurityLevel(u8 node, const void *ip, u8 *level, int entryDelay, int exitDelay)
{
    u8 rc;
    (void)ip; (void)entryDelay; (void)exitDelay;
    ensure_loaded();
    if ((rc = reach(node)) != OK) return rc;
    *level = dev.level;
    return OK;
}

/* hands the register back to the operator, which it can only do between deliveries */
EXPORT u8 LCP02IPActivatePumpAndPrint(u8 node, const void *ip, u8 mode)
{
    u8 rc;
    (void)ip; (void)mode;
    ensure_loaded();
    if ((rc = reach(node)) != OK) return rc;
    return run.active ? RG_BADSTATE : OK;
}

/* LCLP0232.dll, the serial forms: the node alone names the register */

EXPORT u8 LCP02MustGetDeliveryStatus(u8 node, LCRStatus *status, u8 *devStatus, int entryDelay, int exitDelay)
{
    return LCP02IPMustGetDeliveryStatus(node, NULL, status, devStatus, (int)entryDelay, (int)exitDelay);
}

EXPORT u8 LCP02MustGetStatus(u8 node, LCRStatus *status, u8 *devStatus, int entryDelay, int exitDelay)
{
    return LCP02IPMustGetDeliveryStatus(node, NULL, status, devStatus, (int)entryDelay, (int)exitDelay);
}

/* the value goes to the caller in its own size; a text up to its terminator */
EXPORT u8 LCP02GetField(u8 node, u8 field, u8 *data, u8 *devStatus, u8 mode)
{
    u8 value[FSZ], rc;
    (void)mode;
    ensure_loaded();
    if ((rc = LCP02IPMustGetField(node, NULL, field, value, devStatus, 0, 0)) != OK) return rc;
    memcpy(data, value, def_of[field]->type == 0 ? strnlen((char *)value, FSZ - 1) + 1 : (size_t)value_size(field));
    return OK;
}

EXPORT u8 LCP02MustGetField(u8 node, u8 field, u8 *data, u8 *devStatus, int entryDelay, int exitDelay)
{
    (void)entryDelay; (void)exitDelay;
    return LCP02GetField(node, field, data, devStatus, 0);
}

EXPORT u8 LCP02SetField(u8 node, u8 field, const u8 *data, u8 *devStatus, u8 mode)
{
    u8 value[FSZ] = {0};
    ensure_loaded();
    if (data && field < NUM_FIELDS && def_of[field])
        memcpy(value, data, def_of[field]->type == 0 ? strnlen((const char *)data, FSZ - 1) : (size_t)value_size(field));
    return LCP02IPSetField(node, NULL, field, data ? value : NULL, devStatus, mode);
}

EXPORT u8 LCP02MustSetField(u8 node, u8 field, const u8 *data, u8 *devStatus, int entryDelay, int exitDelay)
{
    (void)entryDelay; (void)exitDelay;
    return LCP02SetField(node, field, data, devStatus, 0);
}

EXPORT u8 LCP02IssueCommand(u8 node, u8 cmd, u8 mode)
{
    return LCP02IPIssueCommand(node, NULL, cmd, mode);
}

EXPORT long long LCP02FieldSize(u8 field)
{
    ensure_loaded();
    return field < NUM_FIELDS && def_of[field] ? value_size(field) : 0;
}

/* the register's printer: the text, up to its length or first zero, added to the printer file */
EXPORT u8 LCP02MustPrint(u8 node, const u8 *text, int textLen, int entryDelay, int exitDelay)
{
    char path[600];
    FILE *fp;
    u8 rc;
    (void)entryDelay; (void)exitDelay;
    ensure_loaded();
    if ((rc = reach(node)) != OK) return rc;
    save();     /* makes the state file's folder */
    snprintf(path, sizeof path, "%s.printer", state_path);
    if ((fp = fopen(path, "ab")) == NULL) return RA_DEVICE;
    fwrite(text, 1, strnlen((const char *)text, (size_t)textLen), fp);
    fclose(fp);
    print_ticket(0x02);
    return OK;
}

/* LCLCPF32.dll: the LCR600 file server */

static u8 fs_reach(unsigned node)
{
    if (!link_.installed && !link_.opened) return RA_NOTOPENED;
    if (node != dev.node || !answers(dev.node)) return RA_DEVICE;
    return OK;
}

static struct slf_file *find_file(const char *name)
{
    int i;
    for (i = 0; i < MAX_FILES; i++)
        if (files[i].used && strcasecmp(files[i].name, name) == 0) return &files[i];
    return NULL;
}

static struct slf_file *by_handle(u16 handle)
{
    if (handle < 1 || handle > MAX_FILES || !files[handle - 1].used || !files[handle - 1].handles) return NULL;
    return &files[handle - 1];
}

EXPORT u8 LCPfsreq(u8 node, const void *ip)
{
    u8 rc;
    (void)ip;
    ensure_loaded();
    if ((rc = fs_reach(node)) != OK) return rc;
    link_.fs_session = 1;
    return OK;
}

EXPORT u8 LCPabort(u8 node, const void *ip)
{
    (void)ip;
    ensure_loaded();
    if (node != dev.node) return RA_DEVICE;
    if (link_.fs_session) save();
    link_.fs_session = 0;
    return OK;
}

#define FS_CHECK(node) do { u8 rc_ = fs_reach(node); if (rc_) return rc_; if (!link_.fs_session) return RA_NOTOPENED; } while (0)

EXPORT u8 LCPSLFFileExists(u8 node, const void *ip, const char *name, int32_t *exists)
{
    (void)ip;
    ensure_loaded();
    FS_CHECK(node);
    *exists = find_file(name) != NULL;
    return SLF_OK;
}

EXPORT u8 LCPSLFOpenFile(u8 node, const void *ip, const char *name, u8 param, u16 *handle)
{
    struct slf_file *f;
    (void)ip; (void)param;
    ensure_loaded();
    FS_CHECK(node);
    if ((f = find_file(name)) == NULL) return SLF_FILENOTFOUND;
    if (!f->finalized) return SLF_NOTFINALIZED;
    f->handles++;
    *handle = (u16)(f - files + 1);
    return SLF_OK;
}

EXPORT u8 LCPSLFFileInfo(u8 node, const void *ip, u16 handle, SLFFileInformation *info)
{
    struct slf_file *f;
    (void)ip;
    ensure_loaded();
    FS_CHECK(node);
    if ((f = by_handle(handle)) == NULL) return SLF_PARAMETER;
    memset(info, 0, sizeof *info);
    info->version = 1;
    info->totalRecords = info->numRecords = f->nrec;
    info->fileID = f->fileid;
    info->numKeys = f->nkeys;
    info->recSize = f->recsize;
    info->fileType = f->type;
    info->encrypted = f->encrypt;
    memcpy(info->publicKey, f->pubkey, 12);
    strncpy(info->name, f->desc, 40);
    return SLF_OK;
}

EXPORT u8 LCPSLFCloseFile(u16 node, const void *ip, u16 handle)
{
    struct slf_file *f;
    (void)ip;
    ensure_loaded();
    FS_CHECK(node);
    if ((f = by_handle(handle)) == NULL) return SLF_PARAMETER;
    f->handles--;
    return SLF_OK;
}

EXPORT u8 LCPSLFCreateFile(u8 node, const void *ip, const char *name, int16_t type, u16 size, u8 encrypt,
                           const u8 *publicKey, const char *description, u16 fileID)
{
    int i;
    struct slf_file *f = NULL;
    (void)ip;
    ensure_loaded();
    FS_CHECK(node);
    if (size == 0 || strlen(name) >= sizeof f->name) return SLF_PARAMETER;
    if (find_file(name)) return SLF_OPEN;
    for (i = 0; i < MAX_FILES && !f; i++)
        if (!files[i].used) f = &files[i];
    if (!f) return SLF_NOHANDLES;
    memset(f, 0, sizeof *f);
    f->used = 1;
    strcpy(f->name, name);
    f->type = type;
    f->recsize = size;
    f->encrypt = encrypt;
    if (publicKey) memcpy(f->pubkey, publicKey, 12);
    if (description) strncpy(f->desc, description, 40);
    f->fileid = fileID;
    return SLF_OK;
}

EXPORT u8 LCPSLFCreateKey(u8 node, const void *ip, const char *name, u8 keyType, u16 keyOffset, u16 keySize, u16 *keyID)
{
    struct slf_file *f;
    (void)ip;
    ensure_loaded();
    FS_CHECK(node);
    if ((f = find_file(name)) == NULL) return SLF_FILENOTFOUND;
    if (f->finalized || f->nkeys == MAX_KEYS || keySize == 0 || keyOffset + keySize > f->recsize) return SLF_PARAMETER;
    f->keys[f->nkeys].type = keyType;
    f->keys[f->nkeys].offset = keyOffset;
    f->keys[f->nkeys].size = keySize;
    *keyID = (u16)f->nkeys++;
    return SLF_OK;
}

EXPORT u8 LCPSLFFinalizeCreate(u8 node, const void *ip, const char *name)
{
    struct slf_file *f;
    (void)ip;
    ensure_loaded();
    FS_CHECK(node);
    if ((f = find_file(name)) == NULL) return SLF_FILENOTFOUND;
    f->finalized = 1;
    return SLF_OK;
}

static int key_equal(const struct slf_file *f, int k, const u8 *a, const u8 *b)
{
    return memcmp(a + f->keys[k].offset, b + f->keys[k].offset, f->keys[k].size) == 0;
}

EXPORT u8 LCPSLFCreateRec(u8 node, const void *ip, u16 handle, const u8 *record)
{
    struct slf_file *f;
    u8 *grown;
    int k, r;
    (void)ip;
    ensure_loaded();
    FS_CHECK(node);
    if ((f = by_handle(handle)) == NULL) return SLF_PARAMETER;
    /* a key without the duplicates flag (0x80) keeps its values unique */
    for (k = 0; k < f->nkeys; k++)
        if (!(f->keys[k].type & 0x80))
            for (r = 0; r < f->nrec; r++)
                if (key_equal(f, k, f->recs + (size_t)r * f->recsize, record)) return SLF_DUPLICATEKEY;
    if ((grown = realloc(f->recs, (size_t)(f->nrec + 1) * f->recsize)) == NULL) return SLF_PARAMETER;
    f->recs = grown;
    memcpy(f->recs + (size_t)f->nrec++ * f->recsize, record, f->recsize);
    return SLF_OK;
}

EXPORT u8 LCPSLFDeleteFile(u8 node, const void *ip, const char *name)
{
    struct slf_file *f;
    (void)ip;
    ensure_loaded();
    FS_CHECK(node);
    if ((f = find_file(name)) == NULL) return SLF_FILENOTFOUND;
    if (f->handles) return SLF_OPEN;
    free(f->recs);
    memset(f, 0, sizeof *f);
    return SLF_OK;
}

EXPORT u8 LCPSLFReadRecEQ(u8 node, const void *ip, u16 handle, u16 keyNo, const u8 *key, u8 *record)
{
    struct slf_file *f;
    int r;
    (void)ip;
    ensure_loaded();
    FS_CHECK(node);
    if ((f = by_handle(handle)) == NULL || keyNo >= f->nkeys) return SLF_PARAMETER;
    for (r = 0; r < f->nrec; r++) {
        u8 *rec = f->recs + (size_t)r * f->recsize;
        if (memcmp(rec + f->keys[keyNo].offset, key, f->keys[keyNo].size) == 0) {
            memcpy(record, rec, f->recsize);
            return SLF_OK;
        }
    }
    return SLF_RECORDNOTFOUND;
}

EXPORT u8 LCPSLFUpdateRec(u8 node, const void *ip, u16 handle, const u8 *record)
{
    struct slf_file *f;
    int r;
    (void)ip;
    ensure_loaded();
    FS_CHECK(node);
    if ((f = by_handle(handle)) == NULL || f->nkeys == 0) return SLF_PARAMETER;
    for (r = 0; r < f->nrec; r++)
        if (key_equal(f, 0, f->recs + (size_t)r * f->recsize, record)) {
            memcpy(f->recs + (size_t)r * f->recsize, record, f->recsize);
            return SLF_OK;
        }
    return SLF_RECORDNOTFOUND;
}
