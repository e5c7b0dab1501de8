/*
 * Stand-in for HSSLF32.dll, the native keyed-record (SLF) file library that ManagedSLF.NativeMethods
 * imports. Only the functions ManagedSLF calls are here. Each SLF file is kept on disk as a
 * header (file ID, name, record size, public key, up to SLF_MAX_KEYS key definitions) followed by
 * fixed-size record slots, each a live/deleted marker byte and the record. Records are found by
 * key by scanning the slots and comparing each key by its type.
 *
 * Built into libHSSLF32.so by hsslf.targets, which Mono loads for DllImport("HSSLF32.dll").
 */
#include <errno.h>
#include <fcntl.h>
#include <limits.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <sys/stat.h>
#include <unistd.h>

#define EXPORT __attribute__((visibility("default")))

/* Return codes: the values of ManagedSLF.ReturnCode. */
enum {
    SLF_OK = 0, SLF_PARAMETER = 1, SLF_OPEN = 2, SLF_READ = 5, SLF_WRITE = 6, SLF_UNLINK = 8,
    SLF_FILE_NOT_FOUND = 9, SLF_RECORD_NOT_FOUND = 10, SLF_MEMORY = 12,
    SLF_NO_HANDLES = 13, SLF_NO_KEYS_AVAILABLE = 14, SLF_DUPLICATE_KEY = 15,
    SLF_NO_CURRENT_RECORD = 16, SLF_END_OF_FILE = 19, SLF_NOT_SLF_FILE = 20,
    SLF_NOT_FINALIZED = 36, SLF_FINALIZED = 37
};

/* Key types: the values of ManagedSLF.KeyType. */
#define KEY_ASCIIZ 0
#define KEY_BINARY 1
#define KEY_UINTEGER 2
#define KEY_SINTEGER 3
#define KEY_FLOAT 4
#define KEY_IGNORECASE 0x40
#define KEY_DUPLICATES 0x80

#define SLF_MAX_KEYS 16
#define SLF_MAX_HANDLES 64
#define SLF_NAME_SIZE 41
#define SLF_PUBLIC_KEY_SIZE 12

#pragma pack(push, 1)
typedef struct {
    unsigned short keyOffset;
    unsigned short keySize;
    unsigned char keyType;
} SLFKeyInformation;

typedef struct {
    unsigned short version;
    int totalRecords;
    int numRecords;
    unsigned short fileID;
    unsigned short numKeys;
    unsigned short recSize;
    short fileType;
    unsigned char encrypted;
    unsigned char publicKey[SLF_PUBLIC_KEY_SIZE];
    char name[SLF_NAME_SIZE];
} SLFFileInformation;

/* The header at the start of every SLF file. */
typedef struct {
    char magic[4];
    unsigned short version;
    unsigned short fileID;
    unsigned short numKeys;
    unsigned short recSize;
    short fileType;
    unsigned char encrypted;
    unsigned char finalized;
    unsigned char publicKey[SLF_PUBLIC_KEY_SIZE];
    char name[SLF_NAME_SIZE];
    SLFKeyInformation keys[SLF_MAX_KEYS];
} SLFHeader;
#pragma pack(pop)

static const char MAGIC[4] = {'H', 'S', 'L', 'F'};

typedef struct {
    int used;
    int fd;
    int writable;
    int safeWrites;
    long current;           /* slot of the current record, -1 for none */
} SLFHandle;

static SLFHandle handles[SLF_MAX_HANDLES + 1];   /* handle numbers start at 1 */

static int read_header(int fd, SLFHeader *hdr)
{
    if (pread(fd, hdr, sizeof *hdr, 0) != (ssize_t)sizeof *hdr) return SLF_NOT_SLF_FILE;
    return memcmp(hdr->magic, MAGIC, 4) == 0 ? SLF_OK : SLF_NOT_SLF_FILE;
}

static int write_header(int fd, const SLFHeader *hdr)
{
    return pwrite(fd, hdr, sizeof *hdr, 0) == (ssize_t)sizeof *hdr ? SLF_OK : SLF_WRITE;
}

static off_t slot_offset(const SLFHeader *hdr, long slot)
{
    return (off_t)sizeof(SLFHeader) + (off_t)slot * (hdr->recSize + 1);
}

static SLFHandle *get_handle(unsigned short fx)
{
    if (fx == 0 || fx > SLF_MAX_HANDLES || !handles[fx].used) return NULL;
    return &handles[fx];
}

/* A file read into memory: its header and all its record slots. */
typedef struct {
    SLFHeader hdr;
    unsigned char *slots;
    long count;
} SLFView;

static int load_view(int fd, SLFView *v)
{
    struct stat st;
    size_t size;
    int rc = read_header(fd, &v->hdr);
    if (rc != SLF_OK) return rc;
    if (fstat(fd, &st) != 0) return SLF_READ;
    v->count = (long)((st.st_size - (off_t)sizeof(SLFHeader)) / (v->hdr.recSize + 1));
    size = (size_t)v->count * (v->hdr.recSize + 1);
    v->slots = malloc(size ? size : 1);
    if (v->slots == NULL) return SLF_MEMORY;
    if (size && pread(fd, v->slots, size, sizeof(SLFHeader)) != (ssize_t)size) {
        free(v->slots);
        return SLF_READ;
    }
    return SLF_OK;
}

static unsigned char *slot(const SLFView *v, long i)
{
    return v->slots + (size_t)i * (v->hdr.recSize + 1);
}

static int live(const SLFView *v, long i)
{
    return i >= 0 && i < v->count && slot(v, i)[0];
}

static unsigned long long get_unsigned(const unsigned char *p, int size)
{
    unsigned long long v = 0;
    int i;
    for (i = size - 1; i >= 0; i--) v = (v << 8) | p[i];
    return v;
}

/* Compares two values of one key, by the key's type: <0, 0 or >0. */
static int compare_key(const SLFKeyInformation *key, const unsigned char *a, const unsigned char *b)
{
    int size = key->keySize;
    switch (key->keyType & 0x3F) {
    case KEY_ASCIIZ:
        if (key->keyType & KEY_IGNORECASE) return strncasecmp((const char *)a, (const char *)b, size);
        return strncmp((const char *)a, (const char *)b, size);
    case KEY_UINTEGER: {
        unsigned long long x, y;
        if (size > 8) size = 8;
        x = get_unsigned(a, size);
        y = get_unsigned(b, size);
        return x < y ? -1 : x > y;
    }
    case KEY_SINTEGER: {
        long long x, y;
        int shift;
        if (size > 8) size = 8;
        shift = 64 - 8 * size;
        x = (long long)(get_unsigned(a, size) << shift) >> shift;
        y = (long long)(get_unsigned(b, size) << shift) >> shift;
        return x < y ? -1 : x > y;
    }
    case KEY_FLOAT: {
        double x, y;
        if (size == 4) { float f, g; memcpy(&f, a, 4); memcpy(&g, b, 4); x = f; y = g; }
        else { memcpy(&x, a, 8); memcpy(&y, b, 8); }
        return x < y ? -1 : x > y;
    }
    default:
        return memcmp(a, b, size);
    }
}

static const unsigned char *key_of(const SLFView *v, long i, const SLFKeyInformation *key)
{
    return slot(v, i) + 1 + key->keyOffset;
}

/* Orders two slots by the key, then by position. */
static int compare_slots(const SLFView *v, const SLFKeyInformation *key, long i, long j)
{
    int c = compare_key(key, key_of(v, i, key), key_of(v, j, key));
    return c ? c : (i < j ? -1 : i > j);
}

static int sessions;

EXPORT unsigned char SLFBeginSession(void)
{
    sessions++;
    return SLF_OK;
}

EXPORT unsigned char SLFCloseFile(unsigned short fx)
{
    SLFHandle *h = get_handle(fx);
    int rc;
    if (h == NULL) return SLF_PARAMETER;
    rc = close(h->fd) == 0 ? SLF_OK : SLF_OPEN;
    h->used = 0;
    return rc;
}

static unsigned char close_all(void)
{
    int fx, rc = SLF_OK;
    for (fx = 1; fx <= SLF_MAX_HANDLES; fx++)
        if (handles[fx].used && SLFCloseFile(fx) != SLF_OK) rc = SLF_OPEN;
    return rc;
}

/* Ending the outermost session, or aborting, closes every file still open. */
EXPORT unsigned char SLFEndSession(void)
{
    if (sessions > 0) sessions--;
    return sessions == 0 ? close_all() : SLF_OK;
}

EXPORT unsigned char SLFAbortSession(void)
{
    sessions = 0;
    return close_all();
}

/* A Windows caller may separate folders with '\\': the file is opened here with '/'. */
static const char *host_path(const char *path, char *buf)
{
    size_t i;
    if (path == NULL) return NULL;
    for (i = 0; path[i] && i < PATH_MAX - 1; i++) buf[i] = path[i] == '\\' ? '/' : path[i];
    buf[i] = 0;
    return buf;
}

/* Starts a new file: its keys follow through SLFCreateKey, then SLFFinalizeCreate. */
EXPORT unsigned char SLFCreateFile(const char *path, unsigned short recSize, unsigned char encrypted,
                                   const unsigned char *publicKey, const char *name,
                                   unsigned short fileID)
{
    char pb[PATH_MAX];
    SLFHeader hdr;
    int fd, rc;
    if (path == NULL || *path == 0 || recSize == 0) return SLF_PARAMETER;
    memset(&hdr, 0, sizeof hdr);
    memcpy(hdr.magic, MAGIC, 4);
    hdr.version = 1;
    hdr.fileID = fileID;
    hdr.recSize = recSize;
    hdr.encrypted = encrypted;
    if (publicKey) memcpy(hdr.publicKey, publicKey, SLF_PUBLIC_KEY_SIZE);
    if (name) strncpy(hdr.name, name, SLF_NAME_SIZE - 1);
    fd = open(host_path(path, pb), O_RDWR | O_CREAT | O_TRUNC, 0644);
    if (fd < 0) return SLF_OPEN;
    rc = write_header(fd, &hdr);
    close(fd);
    return rc;
}

EXPORT unsigned char SLFCreateKey(const char *path, unsigned char keyType, unsigned short keyOffset,
                                  unsigned short keySize, unsigned short *keyID)
{
    char pb[PATH_MAX];
    SLFHeader hdr;
    int fd, rc;
    fd = open(host_path(path, pb), O_RDWR);
    if (fd < 0) return SLF_FILE_NOT_FOUND;
    rc = read_header(fd, &hdr);
    if (rc == SLF_OK && hdr.finalized) rc = SLF_FINALIZED;
    if (rc == SLF_OK && hdr.numKeys >= SLF_MAX_KEYS) rc = SLF_NO_KEYS_AVAILABLE;
    if (rc == SLF_OK && (keySize == 0 || keyOffset + keySize > hdr.recSize)) rc = SLF_PARAMETER;
    if (rc == SLF_OK) {
        hdr.keys[hdr.numKeys].keyOffset = keyOffset;
        hdr.keys[hdr.numKeys].keySize = keySize;
        hdr.keys[hdr.numKeys].keyType = keyType;
        if (keyID) *keyID = hdr.numKeys;
        hdr.numKeys++;
        rc = write_header(fd, &hdr);
    }
    close(fd);
    return rc;
}

EXPORT unsigned char SLFFinalizeCreate(const char *path)
{
    char pb[PATH_MAX];
    SLFHeader hdr;
    int fd, rc;
    fd = open(host_path(path, pb), O_RDWR);
    if (fd < 0) return SLF_FILE_NOT_FOUND;
    rc = read_header(fd, &hdr);
    if (rc == SLF_OK && hdr.finalized) rc = SLF_FINALIZED;
    if (rc == SLF_OK) {
        hdr.finalized = 1;
        rc = write_header(fd, &hdr);
    }
    close(fd);
    return rc;
}

/* access: 0 read only, 1 read/write. The first record becomes the current one. */
EXPORT unsigned char SLFOpenFile(const char *path, unsigned char access, unsigned short *fx)
{
    char pb[PATH_MAX];
    SLFView v;
    long i;
    int fd, rc, n;
    if (path == NULL || fx == NULL) return SLF_PARAMETER;
    *fx = 0;
    for (n = 1; n <= SLF_MAX_HANDLES && handles[n].used; n++)
        ;
    if (n > SLF_MAX_HANDLES) return SLF_NO_HANDLES;
    fd = open(host_path(path, pb), access ? O_RDWR : O_RDONLY);
    if (fd < 0) return errno == ENOENT ? SLF_FILE_NOT_FOUND : SLF_OPEN;
    rc = read_header(fd, &v.hdr);
    if (rc == SLF_OK && !v.hdr.finalized) rc = SLF_NOT_FINALIZED;
    if (rc == SLF_OK) rc = load_view(fd, &v);
    if (rc != SLF_OK) {
        close(fd);
        return rc;
    }
    handles[n].used = 1;
    handles[n].fd = fd;
    handles[n].writable = access != 0;
    handles[n].safeWrites = 0;
    handles[n].current = -1;
    for (i = v.count - 1; i >= 0; i--)
        if (live(&v, i)) handles[n].current = i;
    free(v.slots);
    *fx = (unsigned short)n;
    return SLF_OK;
}

EXPORT unsigned char SLFDeleteFile(const char *path)
{
    char pb[PATH_MAX];
    if (path == NULL) return SLF_PARAMETER;
    if (access(host_path(path, pb), F_OK) != 0) return SLF_FILE_NOT_FOUND;
    return unlink(pb) == 0 ? SLF_OK : SLF_UNLINK;
}

EXPORT unsigned char SLFFileInfo(unsigned short fx, SLFFileInformation *info)
{
    SLFHandle *h = get_handle(fx);
    SLFView v;
    long i;
    int rc;
    if (h == NULL || info == NULL) return SLF_PARAMETER;
    if ((rc = load_view(h->fd, &v)) != SLF_OK) return rc;
    memset(info, 0, sizeof *info);
    info->version = v.hdr.version;
    info->totalRecords = (int)v.count;
    for (i = 0; i < v.count; i++)
        if (live(&v, i)) info->numRecords++;
    free(v.slots);
    info->fileID = v.hdr.fileID;
    info->numKeys = v.hdr.numKeys;
    info->recSize = v.hdr.recSize;
    info->fileType = v.hdr.fileType;
    info->encrypted = v.hdr.encrypted;
    memcpy(info->publicKey, v.hdr.publicKey, SLF_PUBLIC_KEY_SIZE);
    memcpy(info->name, v.hdr.name, SLF_NAME_SIZE);
    return SLF_OK;
}

EXPORT unsigned char SLFKeyInfo(unsigned short fx, unsigned short key, SLFKeyInformation *info)
{
    SLFHandle *h = get_handle(fx);
    SLFHeader hdr;
    int rc;
    if (h == NULL || info == NULL) return SLF_PARAMETER;
    if ((rc = read_header(h->fd, &hdr)) != SLF_OK) return rc;
    if (key >= hdr.numKeys) return SLF_PARAMETER;
    *info = hdr.keys[key];
    return SLF_OK;
}

/* Does another live record (not slot skip) hold the same value in a key without duplicates? */
static int duplicate_key(const SLFView *v, long skip, const unsigned char *rec)
{
    int k;
    long i;
    for (k = 0; k < v->hdr.numKeys; k++) {
        const SLFKeyInformation *key = &v->hdr.keys[k];
        if (key->keyType & KEY_DUPLICATES) continue;
        for (i = 0; i < v->count; i++)
            if (i != skip && live(v, i) && compare_key(key, key_of(v, i, key), rec + key->keyOffset) == 0)
                return 1;
    }
    return 0;
}

static int write_slot(SLFHandle *h, const SLFHeader *hdr, long slot, const unsigned char *rec)
{
    unsigned char mark = 1;
    off_t at = slot_offset(hdr, slot);
    if (pwrite(h->fd, &mark, 1, at) != 1
        || pwrite(h->fd, rec, hdr->recSize, at + 1) != (ssize_t)hdr->recSize)
        return SLF_WRITE;
    if (h->safeWrites && fsync(h->fd) != 0) return SLF_WRITE;
    return SLF_OK;
}

/* Writes a new record into the first deleted slot, or after the last one. */
EXPORT unsigned char SLFCreateRec(unsigned short fx, const unsigned char *rec)
{
    SLFHandle *h = get_handle(fx);
    SLFView v;
    long i;
    int rc;
    if (h == NULL || rec == NULL) return SLF_PARAMETER;
    if (!h->writable) return SLF_WRITE;
    if ((rc = load_view(h->fd, &v)) != SLF_OK) return rc;
    if (duplicate_key(&v, -1, rec)) rc = SLF_DUPLICATE_KEY;
    for (i = 0; i < v.count && live(&v, i); i++)
        ;
    free(v.slots);
    if (rc == SLF_OK) rc = write_slot(h, &v.hdr, i, rec);
    if (rc == SLF_OK) h->current = i;
    return rc;
}

/* Rewrites the current record. */
EXPORT unsigned char SLFUpdateRec(unsigned short fx, const unsigned char *rec)
{
    SLFHandle *h = get_handle(fx);
    SLFView v;
    int rc;
    if (h == NULL || rec == NULL) return SLF_PARAMETER;
    if (!h->writable) return SLF_WRITE;
    if ((rc = load_view(h->fd, &v)) != SLF_OK) return rc;
    if (!live(&v, h->current)) rc = SLF_NO_CURRENT_RECORD;
    else if (duplicate_key(&v, h->current, rec)) rc = SLF_DUPLICATE_KEY;
    free(v.slots);
    return rc == SLF_OK ? write_slot(h, &v.hdr, h->current, rec) : rc;
}

/* Marks the current record deleted; its slot is used again by the next SLFCreateRec. */
EXPORT unsigned char SLFDeleteRec(unsigned short fx)
{
    SLFHandle *h = get_handle(fx);
    SLFView v;
    unsigned char mark = 0;
    int rc;
    if (h == NULL) return SLF_PARAMETER;
    if (!h->writable) return SLF_WRITE;
    if ((rc = load_view(h->fd, &v)) != SLF_OK) return rc;
    free(v.slots);
    if (!live(&v, h->current)) return SLF_NO_CURRENT_RECORD;
    if (pwrite(h->fd, &mark, 1, slot_offset(&v.hdr, h->current)) != 1) return SLF_WRITE;
    if (h->safeWrites && fsync(h->fd) != 0) return SLF_WRITE;
    h->current = -1;
    return SLF_OK;
}

/* Reads the current record. */
EXPORT unsigned char SLFReadRec(unsigned short fx, unsigned char *rec)
{
    SLFHandle *h = get_handle(fx);
    SLFView v;
    int rc;
    if (h == NULL || rec == NULL) return SLF_PARAMETER;
    if ((rc = load_view(h->fd, &v)) != SLF_OK) return rc;
    if (live(&v, h->current)) memcpy(rec, slot(&v, h->current) + 1, v.hdr.recSize);
    else rc = SLF_NO_CURRENT_RECORD;
    free(v.slots);
    return rc;
}

enum { FIND_EQ, FIND_LO, FIND_NX };

/* Finds a record by key number (equal to value, lowest, or next after the current one) and
   makes it the current record. */
static unsigned char find_record(unsigned short fx, unsigned short keyNo, int how,
                                 const unsigned char *value, unsigned char *rec)
{
    SLFHandle *h = get_handle(fx);
    const SLFKeyInformation *key;
    SLFView v;
    long i, found = -1;
    int rc;
    if (h == NULL || rec == NULL || (how == FIND_EQ && value == NULL)) return SLF_PARAMETER;
    if ((rc = load_view(h->fd, &v)) != SLF_OK) return rc;
    if (keyNo >= v.hdr.numKeys) rc = SLF_PARAMETER;
    else if (how == FIND_NX && !live(&v, h->current)) rc = SLF_NO_CURRENT_RECORD;
    key = &v.hdr.keys[rc == SLF_OK ? keyNo : 0];
    for (i = 0; rc == SLF_OK && i < v.count; i++) {
        if (!live(&v, i)) continue;
        if (how == FIND_EQ && compare_key(key, key_of(&v, i, key), value) != 0) continue;
        if (how == FIND_NX && compare_slots(&v, key, i, h->current) <= 0) continue;
        if (found < 0 || compare_slots(&v, key, i, found) < 0) found = i;
    }
    if (rc == SLF_OK && found < 0) rc = how == FIND_EQ ? SLF_RECORD_NOT_FOUND : SLF_END_OF_FILE;
    if (rc == SLF_OK) {
        memcpy(rec, slot(&v, found) + 1, v.hdr.recSize);
        h->current = found;
    }
    free(v.slots);
    return rc;
}

EXPORT unsigned char SLFReadRecEQ(unsigned short fx, unsigned short key, const unsigned char *value,
                                  unsigned char *rec)
{
    return find_record(fx, key, FIND_EQ, value, rec);
}

EXPORT unsigned char SLFReadRecLO(unsigned short fx, unsigned short key, unsigned char *rec)
{
    return find_record(fx, key, FIND_LO, NULL, rec);
}

EXPORT unsigned char SLFReadRecNX(unsigned short fx, unsigned short key, unsigned char *rec)
{
    return find_record(fx, key, FIND_NX, NULL, rec);
}

EXPORT unsigned char SLFSetFileID(unsigned short fx, unsigned short fileID)
{
    SLFHandle *h = get_handle(fx);
    SLFHeader hdr;
    int rc;
    if (h == NULL) return SLF_PARAMETER;
    if (!h->writable) return SLF_WRITE;
    if ((rc = read_header(h->fd, &hdr)) != SLF_OK) return rc;
    hdr.fileID = fileID;
    return write_header(h->fd, &hdr);
}

EXPORT unsigned char SLFSetFileName(unsigned short fx, const char *name)
{
    SLFHandle *h = get_handle(fx);
    SLFHeader hdr;
    int rc;
    if (h == NULL || name == NULL) return SLF_PARAMETER;
    if (!h->writable) return SLF_WRITE;
    if ((rc = read_header(h->fd, &hdr)) != SLF_OK) return rc;
    memset(hdr.name, 0, SLF_NAME_SIZE);
    strncpy(hdr.name, name, SLF_NAME_SIZE - 1);
    return write_header(h->fd, &hdr);
}

/* With safe writes on, every record written is flushed to the disk before the call returns. */
EXPORT unsigned char SLFSetSafeWrites(unsigned short fx, unsigned char safe)
{
    SLFHandle *h = get_handle(fx);
    if (h == NULL) return SLF_PARAMETER;
    h->safeWrites = safe != 0;
    return SLF_OK;
}
