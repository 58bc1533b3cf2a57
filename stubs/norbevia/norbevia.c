/*
 * Stand-in for norbevia.dll, the RFID08 reader's Windows driver, together with the reader behind it.
 * It is no part of the product: neither the DLL nor a reader can be had here, so this file
 * simulates one reader inside the calling process (no serial port, USB or network traffic, nothing
 * written to disk) for the program's windows to run against. Built as libnorbevia.so, which Mono
 * loads for "norbevia.dll". It exports only the Module1 functions that the program calls, with
 * Module1's signatures; each returns 0 for success and non-zero for failure. A reply buffer starts
 * with the count of the bytes that follow it; tag requests start with area, address high, address
 * low, then the length (two bytes for GB and GJB, one for EPC) and any data.
 */
#include <stdlib.h>
#include <string.h>
#include <time.h>

typedef unsigned char u8;

enum { GB, GJB, EPC };
#define NTAG 3
#define AREA 254 /* bytes in each memory area of a tag: 127 words, the most a reply's count byte covers */

struct tag {
    u8 mem[19][AREA];  /* GB: 0 info/TID, 1 code, 2 safe, 3-18 user 1-16; GJB 0-3; EPC banks 0-3 */
    u8 pwd[19][4][4];  /* GB: per area, 0 read/kill and 1 write/lock; GJB: area 0, types 0-3 */
    u8 lock[19];       /* GB, GJB: lock action per area; EPC: write lock of kill, access, EPC, TID, user */
    u8 sec[6];         /* security parameters; the first two are the security word */
    u8 cust[4], auth[16];
    int cust_ok, cust_ro, init;
};

static struct family {
    struct tag t[NTAG];
    u8 pwd[19][4][4];  /* the passwords the reader holds, laid out as the tag's */
    int sel, polling, pos, last;
} fam[3];

static struct {
    int ready, linked, no, baud, cipher, kmlen;
    char info[23];
    u8 ip[20], work[11], ch[5][8], menjin[5], fm_id[8], km[255];
    struct { int on, issued; u8 atr[9]; } sam[4];
} r;

static void restore(void)
{
    static const u8 ip[20] = {0, 0, 0, 0, 255, 0, 0, 0, 2, 0, 0, 0, 0, 8, 127, 0, 0, 1, 4001 >> 8, 4001 & 0xFF};
    static const u8 work[11] = {0, 0, 0, 0, 1, 0, 27, 4};
    static const u8 menjin[5] = {0, 1, 0, 4, 0};
    int f, k, i, a;
    memset(&r, 0, sizeof r);
    memset(fam, 0, sizeof fam);
    r.ready = 1;
    r.no = 1;
    r.baud = 9600;
    strcpy(r.info, "RFID08 UHF READER V1.0");
    memcpy(r.ip, ip, 20);
    memcpy(r.work, work, 11);
    memset(r.ch, 0xFF, sizeof r.ch);
    memcpy(r.menjin, menjin, 5);
    for (i = 0; i < 8; i++)
        r.fm_id[i] = (u8)(0x15 * (i + 1) + 0x51);
    for (k = 0; k < 4; k++) {
        static const u8 atr[8] = {0x3B, 0x68, 0x00, 0x00, 0x81, 0x12, 0x15, 0x00};
        memcpy(r.sam[k].atr, atr, 8);
        r.sam[k].atr[8] = (u8)(k + 1);
    }
    for (f = 0; f < 3; f++) {
        fam[f].sel = -1;
        for (k = 0; k < NTAG; k++) {
            struct tag *t = &fam[f].t[k];
            a = f == EPC ? 2 : 0; /* the TID */
            for (i = 0; i < 12; i++)
                t->mem[a][i] = (u8)(i ? f * 0x40 + i * 0x11 + k : 0xE0);
            for (i = 0; i < 12; i++) /* the code, or the EPC from word 2 */
                t->mem[1][f == EPC ? 4 + i : i] = (u8)((f + 1) * 0x30 + k * 0x0B + i);
            for (i = 0; i < 6; i++)
                t->sec[i] = (u8)(f * 0x20 + k + i);
            t->init = 1;
        }
    }
}

static int ok(int id)
{
    if (!r.ready) {
        restore();
        srand((unsigned)time(NULL));
    }
    return r.linked && (id == 0xFF || id == r.no);
}

static struct tag *cur(int f)
{
    return &fam[f].t[fam[f].sel < 0 ? 0 : fam[f].sel];
}

/* A tag that answers with an error puts its code where the caller's window reads it. */
static int tag_error(int f, u8 *where, u8 code)
{
    *where = code;
    return f == EPC ? 1 : 2;
}

/* ---------------------------------------------------------------- the reader itself */

int LinkCom(int id, int port, int baud)
{
    ok(id);
    r.linked = (id == 0xFF || id == r.no) && ((port >= 0 && port <= 9) || port == 0x20) && baud == r.baud;
    return !r.linked;
}

int UnLinkCom(void)
{
    if (!r.linked)
        return 1;
    r.linked = 0;
    return 0;
}

int TCP_LinkCom(int id, int port, u8 *ip)
{
    ok(id);
    if ((id != 0xFF && id != r.no) || port != (r.ip[18] << 8 | r.ip[19]) || memcmp(ip, r.ip + 14, 4))
        return 1;
    r.linked = 1;
    return 0;
}

int DeviceRestore(int id)
{
    if (!ok(id))
        return 1;
    restore();
    return 0;
}

int DeviceReset(int id) { return !ok(id); }

int ALARM(int id, int mode, int action, int intervaltime, int count) { return !ok(id); }

int Set_Baud_Rate(int id, int code)
{
    static const int rates[5] = {19200, 38400, 57600, 9600, 115200};
    if (!ok(id) || code < 0 || code > 4)
        return 1;
    r.baud = rates[code];
    r.linked = 0;
    return 0;
}

int GetDeviceInfo(int id, u8 *info)
{
    if (!ok(id))
        return 1;
    memcpy(info, r.info, 22);
    return 0;
}

int ReadDeviceNo(int id, u8 *no)
{
    if (!ok(id))
        return 1;
    *no = (u8)r.no;
    return 0;
}

int WriteDeviceNo(int id, int newid)
{
    if (!ok(id) || newid < 0 || newid > 0xFE)
        return 1;
    r.no = newid;
    return 0;
}

static int copy(int id, void *to, const void *from, int n)
{
    if (!ok(id))
        return 1;
    memcpy(to, from, n);
    return 0;
}

int Set_IP_Address(int id, u8 *p) { return copy(id, r.ip, p, 20); }
int Get_IP_Address(int id, u8 *p) { return copy(id, p, r.ip, 20); }
int Set_Work_Param(int id, u8 *p) { return copy(id, r.work, p, 11); }
int Get_Work_Param(int id, u8 *p) { return copy(id, p, r.work, 11); }
int Set_Menjin_Param(int id, u8 *p) { return copy(id, r.menjin, p, 5); }
int Get_Menjin_Param(int id, u8 *p) { return copy(id, p, r.menjin, 5); }
int Set_CH_Active(int id, u8 *p) { return p[0] > 4 || copy(id, r.ch[p[0]], p + 1, 8); }
int Get_CH_Active(int id, u8 *p) { return p[0] > 4 || copy(id, p + 1, r.ch[p[0]], 8); }

/* ---------------------------------------------------------------- tags: GB, GJB and EPC */

static int query_on(int f, int id)
{
    if (!ok(id))
        return 1;
    fam[f].polling = 1;
    fam[f].pos = fam[f].last = 0;
    return 0;
}

/* The code area (GB, GJB) or the EPC, behind its byte count. */
static int code(int f, struct tag *t, u8 *o)
{
    int n = f == EPC ? 12 : 8;
    o[0] = (u8)n;
    memcpy(o + 1, t->mem[1] + (f == EPC ? 4 : 0), n);
    return n + 1;
}

static int read_list(int f, int id, int flag, int max, u8 *b)
{
    struct family *F = &fam[f];
    int start, n, m = 5, i;
    if (!ok(id) || !F->polling || flag < 0 || flag > 2)
        return 1;
    start = flag == 0 ? 0 : flag == 1 ? F->last : F->pos;
    n = NTAG - start < max ? NTAG - start : max;
    if (n < 0)
        n = 0;
    for (i = 0; i < n; i++) {
        struct tag *t = &F->t[start + i];
        if (f == EPC) {
            m += code(f, t, b + m);
        } else { /* security word + code area */
            m += code(f, t, b + m + 2) + 2;
            b[m - 11] = 10;
            memcpy(b + m - 10, t->sec, 2);
        }
    }
    b[0] = (u8)(m - 1);
    b[1] = b[2] = 0;
    b[3] = NTAG;
    b[4] = (u8)n;
    F->last = start;
    F->pos = start + n;
    return 0;
}

static int areas(int f) { return f == GB ? 19 : 4; }

/* Wake: area, bit address high and low, bit length, mask. The first tag that matches is selected. */
static int wake(int f, int id, u8 *p, u8 *out)
{
    int k, i, addr = p[1] << 8 | p[2], bits = p[3];
    if (!ok(id) || p[0] >= areas(f) || addr + bits > AREA * 8)
        return 1;
    for (k = 0; k < NTAG; k++) {
        u8 *m = fam[f].t[k].mem[p[0]];
        for (i = 0; i < bits; i++)
            if ((m[(addr + i) / 8] >> (7 - (addr + i) % 8) & 1) != (p[4 + i / 8] >> (7 - i % 8) & 1))
                break;
        if (i == bits) {
            fam[f].sel = k;
            code(f, &fam[f].t[k], out);
            return 0;
        }
    }
    return 1;
}

static int halt(int f, int id)
{
    if (!ok(id))
        return 1;
    fam[f].sel = -1;
    return 0;
}

/* Whether the lock of the area refuses the access. */
static int refused(int f, struct tag *t, int area, int addr, int write)
{
    if (f == EPC)
        return write && t->lock[area ? area + 1 : addr >= 2];
    if (area < 3) /* only the user areas carry read and write locks */
        return 0;
    return write ? t->lock[area] & 1 : t->lock[area] >> 1 & 1;
}

/* Parses a tag request and returns the bytes it covers, or NULL after putting the error code at *err. */
static u8 *span(int f, u8 *p, int write, int *hdr, int *bytes, u8 *err)
{
    struct tag *t = cur(f);
    int area = p[0], addr = p[1] << 8 | p[2];
    int len = f == EPC ? p[3] : p[3] << 8 | p[4];
    *hdr = f == EPC ? 4 : 5;
    *bytes = len * 2;
    if (area >= areas(f) || len == 0 || (addr + len) * 2 > AREA) {
        *err = 0x03;
        return NULL;
    }
    if (refused(f, t, area, addr, write)) {
        *err = 0x04;
        return NULL;
    }
    return t->mem[area] + addr * 2;
}

static int read_tag(int f, int id, u8 *p, u8 *out)
{
    int hdr, n;
    u8 *m;
    if (!ok(id))
        return 1;
    if (!(m = span(f, p, 0, &hdr, &n, out)))
        return tag_error(f, out, out[0]);
    out[0] = (u8)n;
    memcpy(out + 1, m, n);
    return 0;
}

/* Writes the request's data, or zeroes the words when erase is set. */
static int write_tag(int f, int id, u8 *p, int erase)
{
    int hdr, n;
    u8 err, *m;
    if (!ok(id))
        return f == EPC ? 2 : 1;
    if (!(m = span(f, p, 1, &hdr, &n, &err)))
        return tag_error(f, p, err);
    if (erase)
        memset(m, 0, n);
    else
        memcpy(m, p + hdr, n);
    return 0;
}

/* The reader's password for the area and type against the tag's. */
static int access_proc(int f, int id, int area, int type)
{
    if (!ok(id) || area >= areas(f) || type > 3)
        return 1;
    return memcmp(fam[f].pwd[area][type], cur(f)->pwd[area][type], 4) != 0;
}

int GB_Query_ON(int id) { return query_on(GB, id); }
int GJB_Query_ON(int id) { return query_on(GJB, id); }
int EPC_Query_ON(int id) { return query_on(EPC, id); }
int GB_Read_Tag_List(int id, int flag, int max, u8 *b) { return read_list(GB, id, flag, max, b); }
int GJB_Read_Tag_List(int id, int flag, int max, u8 *b) { return read_list(GJB, id, flag, max, b); }
int EPC_Read_Tag_List(int id, int flag, int max, u8 *b) { return read_list(EPC, id, flag, max, b); }
int GB_Wake_TAG(int id, u8 *p, u8 *out) { return wake(GB, id, p, out); }
int GJB_Wake_TAG(int id, u8 *p, u8 *out) { return wake(GJB, id, p, out); }
int EPC_Wake_TAG(int id, u8 *p, u8 *out) { return wake(EPC, id, p, out); }
int GB_Halt_TAG(int id) { return halt(GB, id); }
int GJB_Halt_TAG(int id) { return halt(GJB, id); }
int EPC_Halt_TAG(int id) { return halt(EPC, id); }
int GB_Read_TAG(int id, u8 *p, u8 *out) { return read_tag(GB, id, p, out); }
int GJB_Read_TAG(int id, u8 *p, u8 *out) { return read_tag(GJB, id, p, out); }
int EPC_Read_TAG(int id, u8 *p, u8 *out) { return read_tag(EPC, id, p, out); }
int GB_Write_TAG(int id, u8 *p) { return write_tag(GB, id, p, 0); }
int GJB_Write_TAG(int id, u8 *p) { return write_tag(GJB, id, p, 0); }
int EPC_Write_TAG(int id, u8 *p) { return write_tag(EPC, id, p, 0); }
int EPC_Write_Block_TAG(int id, u8 *p) { return write_tag(EPC, id, p, 0); }
int GJB_Erase_TAG(int id, u8 *p) { return write_tag(GJB, id, p, 1); }

int GB_Set_Pwd(int id, int flag, int area, u8 *first, u8 *second)
{
    if (!ok(id) || area < 0 || area > 18)
        return 1;
    memcpy(fam[GB].pwd[area][0], first, 4);
    memcpy(fam[GB].pwd[area][1], second, 4);
    return 0;
}

/* The 16 bytes are the read, write, lock and kill passwords. */
int GJB_Set_Pwd(int id, int flag, u8 *p) { return copy(id, fam[GJB].pwd[0], p, 16); }

int EPC_Set_Pwd(int id, int flag, u8 *access, u8 *kill)
{
    if (!ok(id))
        return 2;
    memcpy(fam[EPC].pwd[0][0], access, 4);
    memcpy(fam[EPC].pwd[0][1], kill, 4);
    return 0;
}

int GB_Access_Proc(int id, u8 area, u8 type) { return type > 1 || access_proc(GB, id, area, type); }
int GJB_Access_Proc(int id, u8 type) { return access_proc(GJB, id, 0, type); }

/* The EPC access password is words 2 and 3 of the reserved bank. */
int EPC_Access_Proc(int id)
{
    if (!ok(id))
        return 2;
    return memcmp(fam[EPC].pwd[0][0], cur(EPC)->mem[0] + 4, 4) ? 1 : 0;
}

/* Area, then its two new passwords. */
int GB_Edit_TAG_Pwd(int id, u8 *p)
{
    if (!ok(id))
        return 1;
    if (p[0] > 18)
        return tag_error(GB, p, 0x03);
    memcpy(cur(GB)->pwd[p[0]][0], p + 1, 4);
    memcpy(cur(GB)->pwd[p[0]][1], p + 5, 4);
    return 0;
}

/* GB: area, configuration (0 memory attributes, 1 security mode), action. */
int GB_Lock_TAG(int id, u8 *p)
{
    if (!ok(id))
        return 1;
    if (p[0] > 18 || p[1] > 1 || p[2] > 3)
        return tag_error(GB, p, 0x03);
    if (p[1] == 0)
        cur(GB)->lock[p[0]] = p[2];
    return 0;
}

/* GJB: area, action. */
int GJB_Lock_TAG(int id, u8 *p)
{
    if (!ok(id))
        return 1;
    if (p[0] > 3 || p[1] > 3)
        return tag_error(GJB, p, 0x03);
    cur(GJB)->lock[p[0]] = p[1];
    return 0;
}

/* EPC: one byte for each of kill, access, EPC, TID and user; with mask bit 8 set, action bit 2 locks writes. */
int EPC_Lock_TAG(int id, u8 *p)
{
    int i;
    if (!ok(id))
        return 2;
    for (i = 0; i < 5; i++)
        if (p[i] & 0x8)
            cur(EPC)->lock[i] = (p[i] & 0x2) != 0;
    return 0;
}

/* Security parameters, then the TID. */
int GB_Get_SecPara(int id, u8 *out)
{
    if (!ok(id))
        return 1;
    out[0] = 18;
    memcpy(out + 1, cur(GB)->sec, 6);
    memcpy(out + 7, cur(GB)->mem[0], 12);
    return 0;
}

int GB_Set_SecPara(int id, u8 *p) { return copy(id, cur(GB)->sec, p, 6); }

int GJB_Get_SecPara(int id, u8 *out)
{
    if (!ok(id))
        return 1;
    out[0] = 6;
    memcpy(out + 1, cur(GJB)->sec, 6);
    return 0;
}

int GB_Sec_Comm(int id) { return !ok(id); }

/* ---------------------------------------------------------------- GB Fudan commands */

int GB_FD_Cust_Access(int id, u8 *p)
{
    struct tag *t = cur(GB);
    if (!ok(id))
        return 1;
    t->cust_ok = !memcmp(p, t->cust, 4);
    return t->cust_ok ? 0 : tag_error(GB, p, 0x09);
}

int GB_FD_Cust_Pwd_Write(int id, u8 *p)
{
    struct tag *t = cur(GB);
    if (!ok(id))
        return 1;
    if (!t->cust_ok || t->cust_ro)
        return tag_error(GB, p, 0x04);
    memcpy(t->cust, p, 4);
    return 0;
}

/* 0 leaves the security password writable, 1 makes it read-only for good. */
int GB_FD_Cust_Pwd_Lock(int id, u8 *p)
{
    struct tag *t = cur(GB);
    if (!ok(id))
        return 1;
    if (!t->cust_ok || t->cust_ro || p[0] > 1)
        return tag_error(GB, p, 0x04);
    t->cust_ro = p[0];
    return 0;
}

/* The security password's lock, then the lock action of each area. */
int GB_FD_Cust_Lock_Info(int id, u8 *out)
{
    if (!ok(id))
        return 1;
    out[0] = 20;
    out[1] = (u8)cur(GB)->cust_ro;
    memcpy(out + 2, cur(GB)->lock, 19);
    return 0;
}

int GB_FD_Cust_Init_End(int id, u8 *p)
{
    struct tag *t = cur(GB);
    if (!ok(id) || !t->init || memcmp(p, "Init", 4))
        return 1;
    t->init = 0;
    return 0;
}

/* The key of a key number, diversified by a TID when one is given. */
static void derive(int key_id, const u8 *tid, u8 *key)
{
    unsigned h = (unsigned)key_id * 2654435761u;
    int i;
    for (i = 0; i < 16; i++) {
        h = h * 1103515245u + 12345u + (tid ? tid[i % 12] : 0);
        key[i] = (u8)(h >> 24);
    }
}

int GB_FD_Get_Diver_Key(int id, int file_id, u8 *out)
{
    if (!ok(id))
        return 1;
    out[0] = 16;
    derive(file_id, cur(GB)->mem[0], out + 1);
    return 0;
}

int GB_FD_Write_Auth_Pwd(int id, u8 *p) { return copy(id, cur(GB)->auth, p, 16); }

int GB_FD_Dual_Auth(int id, int diver, int auth_id)
{
    u8 key[16];
    if (!ok(id))
        return 1;
    derive(auth_id, diver == 1 ? cur(GB)->mem[0] : NULL, key);
    return memcmp(key, cur(GB)->auth, 16) != 0;
}

/* ---------------------------------------------------------------- PSAM cards */

static int answer_atr(int n, u8 *atr)
{
    atr[0] = 9;
    memcpy(atr + 1, r.sam[n - 1].atr, 9);
    return 0;
}

int PSAM_POWER_ON(int id, int n, int flag, u8 *atr)
{
    if (!ok(id) || n < 1 || n > 4 || flag < 0 || flag > 1)
        return 1;
    r.sam[n - 1].on = flag;
    if (!flag) {
        atr[0] = 0;
        return 0;
    }
    return answer_atr(n, atr);
}

int PSAM_Warm_Reset(int id, int n, u8 *atr)
{
    if (!ok(id) || n < 1 || n > 4 || !r.sam[n - 1].on)
        return 1;
    return answer_atr(n, atr);
}

/* Slot, APDU length, APDU; the card's reply follows its count in ack. */
int PSAM_Command(int id, u8 *cmd, u8 *ack)
{
    int len = cmd[1], le, i;
    u8 *apdu = cmd + 2;
    if (!ok(id) || cmd[0] < 1 || cmd[0] > 4 || !r.sam[cmd[0] - 1].on)
        return 1;
    le = len >= 5 ? apdu[4] : 0;
    if (len < 4 || le > 0xF0) {
        ack[1] = 0x67;
        ack[2] = 0x00;
        ack[0] = 2;
    } else if (apdu[1] == 0x84) { /* GET CHALLENGE */
        for (i = 0; i < le; i++)
            ack[1 + i] = (u8)(rand() >> 7);
        ack[1 + le] = 0x90;
        ack[2 + le] = 0x00;
        ack[0] = (u8)(le + 2);
    } else {
        ack[1] = 0x6D;
        ack[2] = 0x00;
        ack[0] = 2;
    }
    return 0;
}

/* A card is issued once; a second issue is refused. */
int PSAM_FD_Issue(int id, u8 *cmd, u8 *ack)
{
    if (!ok(id) || cmd[0] < 1 || cmd[0] > 4 || r.sam[cmd[0] - 1].issued)
        return 1;
    r.sam[cmd[0] - 1].issued = 1;
    ack[0] = 2;
    ack[1] = 0x90;
    ack[2] = 0x00;
    return 0;
}

/* ---------------------------------------------------------------- FM151M crypto chip */

int FM151M_Get_ID(int id, u8 *out)
{
    if (!ok(id))
        return 1;
    out[0] = 8;
    memcpy(out + 1, r.fm_id, 8);
    return 0;
}

int FM151M_Get_RN(int id, int n, u8 *out)
{
    int i;
    if (!ok(id) || n < 1 || n > 255)
        return 1;
    out[0] = (u8)n;
    for (i = 0; i < n; i++)
        out[1 + i] = (u8)(rand() >> 7);
    return 0;
}

/* Not the chip's algorithm: a plain mixing function, so that the digest follows its input. */
int FM151M_Hash(int id, u8 *in, u8 *out)
{
    unsigned h[8];
    int i, j, n = in[0];
    if (!ok(id) || n > 240)
        return 1;
    for (j = 0; j < 8; j++)
        h[j] = 0x811C9DC5u + j * 0x9E3779B9u;
    for (i = 1; i <= n; i++)
        for (j = 0; j < 8; j++)
            h[j] = (h[j] ^ in[i]) * 16777619u + h[(j + 7) % 8];
    out[0] = 32;
    for (j = 0; j < 32; j++) {
        h[j % 8] = h[j % 8] * 2246822519u ^ h[(j + 3) % 8] >> 13;
        out[1 + j] = (u8)(h[j % 8] >> 24);
    }
    return 0;
}

/* Step 0 keeps the key and IV, step 1 turns a chunk (byte 1: 1 encrypt, 0 decrypt), step 2 releases. */
int FM151M_Cipher(int id, u8 *in, u8 *out)
{
    int i, n = in[4];
    if (!ok(id) || in[0] > 2 || (in[0] && !r.cipher))
        return 1;
    if (in[0] == 0) {
        if (n == 0)
            return 1;
        r.kmlen = n;
        memcpy(r.km, in + 5, n);
        r.cipher = 1;
        out[0] = 0;
    } else if (in[0] == 1) {
        for (i = 0; i < n; i++) {
            u8 k = r.km[i % r.kmlen] ^ (u8)(i * 29), add = r.km[(i + 1) % r.kmlen], x = in[5 + i];
            if (in[1]) {
                x ^= k;
                x = (u8)((x << 3 | x >> 5) + add);
            } else {
                x = (u8)(x - add);
                x = (u8)((x >> 3 | x << 5) ^ k);
            }
            out[1 + i] = x;
        }
        out[0] = (u8)n;
    } else {
        r.cipher = 0;
        out[0] = 0;
    }
    return 0;
}
