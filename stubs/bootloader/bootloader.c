/* Stands in for the flash bootloader of an LCR register board on its serial port, for EZCommand's
 * flash tab: the LCR/LCR II text loader driven by OldLoader and the LCRII++ / LCR600 framed loader
 * driven by NewLoader (LCRComm.LCRBootloaderComm). It makes a pseudo-terminal, links its name to
 * PORT (the PortName EZCommand's link settings give) and answers there:
 *
 *   text loader   an empty line gives the ">" prompt; "E" erases the flash and prompts again; "L"
 *                 answers "L" and takes Intel HEX lines, programming each data record and
 *                 answering with its address (4 hex digits) and a carriage return, or "E:" and the
 *                 fault (record, checksum, address, or verify: flash bits only clear); the end
 *                 record answers "0000" and ends the load.
 *   framed loader A5, command, arguments, CRC32 of them (sent high byte first); answered by A5,
 *                 command, code, CRC32. PING (7F) answers the board type; ERASE (12, end address)
 *                 erases the application space from 0x2000 to it; ERASE2 (29, address) one 2 KiB
 *                 sector; PROGRAM (42, address, length, data) programs, which can only clear bits
 *                 as flash does (code 1 done, 2 verify failed, 0 refused); EXECUTE (F3) starts the
 *                 application when the CRC stored at 0x2000 matches it (code 1, else 0). A frame
 *                 whose CRC is wrong gets no answer.
 *
 * The board's 256 KiB flash (erased = FF) is kept in STATE, so what was programmed stays. The
 * board only understands its own line speed (-b, 115200 or 57600; the framed loader always uses
 * 115200). -x makes the board answer wrong: every framed answer names another command.
 *
 * usage: bootloader PORT STATE [-b baud] [-t board type: 1 main, 2 display] [-x] */
#define _GNU_SOURCE
#include <errno.h>
#include <fcntl.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/mman.h>
#include <termios.h>
#include <unistd.h>

#define FLASH_SIZE   0x40000
#define APP_START    0x2000
#define SECTOR_SIZE  2048

static uint8_t *flash;
static int master = -1;
static int board_type = 1, wrong = 0;
static speed_t board_speed = B115200;
static uint32_t crc_table[256];

static uint32_t crc32_update(uint32_t crc, const uint8_t *p, size_t n)
{
    while (n--)
        crc = (crc >> 8) ^ crc_table[(crc ^ *p++) & 0xFF];
    return crc;
}

static void send_bytes(const void *p, size_t n)
{
    const uint8_t *b = p;
    while (n > 0) {
        ssize_t w = write(master, b, n);
        if (w < 0) { if (errno == EINTR || errno == EAGAIN) continue; return; }
        b += w; n -= (size_t)w;
    }
}

static void send_text(const char *s) { send_bytes(s, strlen(s)); }

/* ---- framed loader ---- */

static void ack(uint8_t command, uint8_t code)
{
    uint8_t f[7] = { 0xA5, (uint8_t)(wrong ? command ^ 1 : command), code };
    uint32_t crc = crc32_update(0xFFFFFFFF, f, 3);
    f[3] = crc >> 24; f[4] = crc >> 16; f[5] = crc >> 8; f[6] = crc;
    send_bytes(f, 7);
}

static uint32_t be32(const uint8_t *p) { return (uint32_t)p[0] << 24 | p[1] << 16 | p[2] << 8 | p[3]; }

static void erase(uint32_t from, uint32_t to)   /* inclusive */
{
    if (to >= FLASH_SIZE) to = FLASH_SIZE - 1;
    if (from <= to) memset(flash + from, 0xFF, to - from + 1);
}

static int application_valid(void)
{
    uint32_t end = be32(flash + APP_START + 4), crc;
    if (end <= APP_START + 4 || end > FLASH_SIZE) return 0;
    crc = crc32_update(0xFFFFFFFF, flash + APP_START + 4, end - (APP_START + 4));
    return flash[APP_START] == (uint8_t)(crc >> 24) && flash[APP_START + 1] == (uint8_t)(crc >> 16) &&
           flash[APP_START + 2] == (uint8_t)(crc >> 8) && flash[APP_START + 3] == (uint8_t)crc;
}

static void frame(const uint8_t *f, size_t n)   /* f[0] = A5, f[1] = command, CRC checked */
{
    uint32_t address, length, i;
    int verify = 1;
    switch (f[1]) {
    case 0x7F: ack(0x7F, (uint8_t)board_type); break;
    case 0x12: erase(APP_START, be32(f + 2)); ack(0x12, 1); break;
    case 0x29:
        address = be32(f + 2);
        if (address < APP_START || address >= FLASH_SIZE) { ack(0x29, 0); break; }
        address -= address % SECTOR_SIZE;
        erase(address, address + SECTOR_SIZE - 1);
        ack(0x29, 1);
        break;
    case 0x42:
        address = be32(f + 2);
        length = (uint32_t)f[6] << 8 | f[7];
        if (address < APP_START || address + length > FLASH_SIZE) { ack(0x42, 0); break; }
        for (i = 0; i < length; i++) {
            flash[address + i] &= f[8 + i];
            if (flash[address + i] != f[8 + i]) verify = 0;
        }
        ack(0x42, verify ? 1 : 2);
        break;
    case 0xF3: ack(0xF3, application_valid() ? 1 : 0); break;
    }
    (void)n;
}

/* bytes a command's arguments take, after the command byte; -1: not a command */
static long arguments(const uint8_t *f, size_t have)
{
    switch (f[1]) {
    case 0x7F: case 0xF3: return 0;
    case 0x12: case 0x29: return 4;
    case 0x42: return have >= 8 ? 6 + ((long)f[6] << 8 | f[7]) : 6;
    default: return -1;
    }
}

/* ---- text loader ---- */

static int loading;

static int hexbyte(const char *s)
{
    unsigned v;
    return sscanf(s, "%2x", &v) == 1 ? (int)v : -1;
}

static uint32_t hex_base;

/* a fault ends the load: the board is back at its prompt */
static void fault(const char *text)
{
    loading = 0;
    send_text(text);
}

static void hex_line(const char *line)
{
    char reply[32];
    size_t len = strlen(line);
    int count, type, sum = 0, i, b;
    uint32_t address;

    if (line[0] != ':' || len < 11 || (len - 1) % 2) { fault("E:RECORD\r"); return; }
    for (i = 1; i + 1 < (int)len; i += 2) {
        if ((b = hexbyte(line + i)) < 0) { fault("E:RECORD\r"); return; }
        sum += b;
    }
    count = hexbyte(line + 1);
    if ((int)len != 11 + 2 * count) { fault("E:RECORD\r"); return; }
    if (sum & 0xFF) { fault("E:CHECKSUM\r"); return; }
    address = (uint32_t)(hexbyte(line + 3) << 8 | hexbyte(line + 5));
    type = hexbyte(line + 7);
    switch (type) {
    case 0:
        if (hex_base + address + count > FLASH_SIZE) { fault("E:ADDRESS\r"); return; }
        for (i = 0; i < count; i++) {
            b = hexbyte(line + 9 + 2 * i);
            flash[hex_base + address + i] &= (uint8_t)b;
            if (flash[hex_base + address + i] != b) { fault("E:VERIFY\r"); return; }
        }
        break;
    case 1: loading = 0; break;
    case 2: hex_base = (uint32_t)(hexbyte(line + 9) << 8 | hexbyte(line + 11)) << 4; break;
    case 4: hex_base = (uint32_t)(hexbyte(line + 9) << 8 | hexbyte(line + 11)) << 16; break;
    default: break;
    }
    snprintf(reply, sizeof reply, "%04X\r", address);
    send_text(reply);
}

static void text_line(const char *line)
{
    if (loading)          hex_line(line);
    else if (!*line)      send_text(">");
    else if (!strcmp(line, "E")) { erase(0, FLASH_SIZE - 1); send_text("\r>"); }
    else if (!strcmp(line, "L")) { loading = 1; hex_base = 0; send_text("L\r"); }
    else                  send_text("?\r>");
}

static uint8_t *open_flash(const char *path)
{
    int fd = open(path, O_RDWR | O_CREAT, 0644);
    off_t size;
    uint8_t *p;
    if (fd < 0) { perror(path); exit(1); }
    size = lseek(fd, 0, SEEK_END);
    if (size < FLASH_SIZE) {
        uint8_t erased[4096];
        memset(erased, 0xFF, sizeof erased);
        while (size < FLASH_SIZE) {
            if (write(fd, erased, sizeof erased) != (ssize_t)sizeof erased) { perror(path); exit(1); }
            size += sizeof erased;
        }
    }
    p = mmap(NULL, FLASH_SIZE, PROT_READ | PROT_WRITE, MAP_SHARED, fd, 0);
    if (p == MAP_FAILED) { perror("mmap"); exit(1); }
    return p;
}

int main(int argc, char **argv)
{
    static uint8_t buf[8 + 65536 + 4], in[4096];
    size_t have = 0;
    int slave, opt, framing = 0, i;
    char line[600];
    size_t line_len = 0;
    struct termios tio;

    while ((opt = getopt(argc, argv, "b:t:x")) != -1) {
        if (opt == 'b') board_speed = atoi(optarg) == 57600 ? B57600 : B115200;
        else if (opt == 't') board_type = atoi(optarg);
        else if (opt == 'x') wrong = 1;
        else { fprintf(stderr, "usage: %s PORT STATE [-b baud] [-t type] [-x]\n", argv[0]); return 2; }
    }
    if (argc - optind != 2) { fprintf(stderr, "usage: %s PORT STATE [-b baud] [-t type] [-x]\n", argv[0]); return 2; }

    for (uint32_t n = 0; n < 256; n++) {
        uint32_t c = n;
        for (int k = 0; k < 8; k++) c = c & 1 ? 0xEDB88320 ^ (c >> 1) : c >> 1;
        crc_table[n] = c;
    }
    flash = open_flash(argv[optind + 1]);

    master = posix_openpt(O_RDWR | O_NOCTTY);
    if (master < 0 || grantpt(master) || unlockpt(master)) { perror("pty"); return 1; }
    /* the board's end keeps the line open, so the program may open and close its port at will */
    slave = open(ptsname(master), O_RDWR | O_NOCTTY);
    tcgetattr(slave, &tio);
    cfmakeraw(&tio);
    tcsetattr(slave, TCSANOW, &tio);
    unlink(argv[optind]);
    if (symlink(ptsname(master), argv[optind])) { perror(argv[optind]); return 1; }
    fprintf(stderr, "bootloader: %s -> %s\n", argv[optind], ptsname(master));

    for (;;) {
        ssize_t n = read(master, in, sizeof in);
        if (n < 0) { if (errno == EINTR || errno == EIO) { usleep(10000); continue; } break; }
        /* bytes sent at a speed the board does not run at arrive as noise: dropped */
        tcgetattr(slave, &tio);
        for (i = 0; i < n; i++) {
            uint8_t c = in[i];
            if (framing) {
                long args;
                buf[have++] = c;
                if (have < 2) continue;
                if ((args = arguments(buf, have)) < 0) { framing = 0; have = 0; continue; }
                if ((long)have < 2 + args + 4 || (buf[1] == 0x42 && have < 8)) continue;
                if (crc32_update(0xFFFFFFFF, buf, have - 4) == be32(buf + have - 4))
                    frame(buf, have);
                framing = 0; have = 0;
                continue;
            }
            if (c == 0xA5 && line_len == 0 && !loading && cfgetospeed(&tio) == B115200) {
                framing = 1; have = 0; buf[have++] = c;
            } else if (cfgetospeed(&tio) != board_speed) {
                continue;
            } else if (c == '\r' || c == '\n') {
                line[line_len] = 0;
                if (c == '\r' || line_len) text_line(line);
                line_len = 0;
            } else if (line_len + 1 < sizeof line) {
                line[line_len++] = (char)c;
            }
        }
    }
    return 0;
}
