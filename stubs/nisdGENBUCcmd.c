/*
 * Stand-in for the vendor's device library nisdGENBUCcmd.dll, which (with the BUC behind it)
 * can't be had here. Built as libnisdGENBUCcmd.so beside the program, where Mono finds it for the
 * Declare statements of src/RefDLL.vb. It opens no port and talks to no device: it keeps the
 * device's settings in memory and answers each command from them.
 *
 * Every command: GENBUC_X(p1 = data bytes sent, p2 = reply bytes, p3..p6 = numeric arguments),
 * returning 0 when done. Values in p1/p2 are high byte first, signed ones two's complement; tenths
 * where the page shows one decimal (dBm, Volt, Amp). The layout of each command is above it.
 */
#include <netdb.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/stat.h>
#include <time.h>

typedef unsigned char u8;
typedef unsigned short u16;
typedef unsigned int u32;

#define ERR 0xFF /* "Other Error In DLL." */

/* host, com, link (0 host, 1 RS485, 2 RS232), address, 0, timeout in ms: 1 when the link is there. */
u8 GENBUC_Config(const char *host, const char *com, u32 link, u32 adr, u32 p5, u32 tmo)
{
    struct addrinfo *ai;
    struct stat st;
    char dev[256];

    if (link == 0) {
        if (host == NULL || *host == 0 || getaddrinfo(host, NULL, NULL, &ai) != 0)
            return 0;
        freeaddrinfo(ai);
        return 1;
    }
    if (com == NULL || *com == 0)
        return 0;
    snprintf(dev, sizeof dev, "%s%s", com[0] == '/' ? "" : "/dev/", com);
    return (link == 1 || link == 2) && stat(dev, &st) == 0 && S_ISCHR(st.st_mode);
}

/* ---- The device: what was set, and what follows from it. ---- */

/* Alarm flags, in the order of the Alarm&Monitor page's Detail ALARM column (Alm30..Alm3H). */
enum { A_SUM, A_PLL, A_NEGV, A_OVERPWR, A_FANROT, A_FANLIFE, A_VSWR, A_TEMP, A_TEMP1, A_TEMP2,
       A_TEMP3, A_DC, A_DC1, A_CUR, A_CUR1, A_CUR2, A_CUR3, A_CUR4, NALM };

/* Offsets into the threshold block par[], in GPARAMVAL's layout; the Detect/Cancel rows by thr(). */
enum { P_PWRLIM = 56, P_VSWR = 58, P_VSWRMASK = 59, P_FANSTART = 61, P_FANSTOP = 62, P_FANCTRL = 63,
       P_DUTYMAX = 64, P_DUTYMIN = 65, P_RATIO = 66, P_FANLIFE = 67, P_SENSOR = 71, P_SEL = 95, NPAR = 99 };

static struct {
    int started;
    u8 tx, att, band, pllref, led, emute, offsel, adr;
    u8 fanmode, fanduty;       /* 0 auto, 1 fixed duty (%) */
    u8 alm[NALM], log[NALM];   /* alarms now, and latched until RALARMLOG */
    u8 par[NPAR];
    u8 daccorr[2][10], dactab[2][25]; /* VVA (0) and VGS (1): GDACCORR's and GDACTABLE's layouts */
    u8 cap;                    /* variable capacitor's state 0..31 */
    u8 comptab[16][9];         /* power offset table by address, GPACOMPTABLE's layout */
    u16 freq[16];              /* frequency table by address, MHz */
    u8 poly[48];               /* power monitor polynomials, GPAPOLYTABLE's layout */
    u8 patemp[10];             /* PA temperature table, GPATEMPTABLE's layout */
    u8 overdet; short overlvl; /* PA over-detection: on, level in tenths dBm */
    u16 carrier;               /* carrier frequency, MHz */
    u8 allow;                  /* 1: service commands allowed */
    time_t on, fan;            /* power-on time, the fan timer's start */
    char info[256];
    u16 pwcls;
    u8 ver[2][2], active;      /* software banks (major, minor), and the running one */
    u8 updating, received;     /* in PROG_UPDATE mode; a file was received */
    u32 size; u16 sum;         /* the received file's size and byte sum */
} buc;

static u32 get(const u8 *p, int n) { u32 v = 0; while (n--) v = v << 8 | *p++; return v; }
static void put(u8 *p, int n, u32 v) { while (n--) { p[n] = v & 0xFF; v >>= 8; } }
static int sget(const u8 *p, int n) { u32 v = get(p, n); return n == 1 ? (signed char)v : n == 2 ? (short)v : (int)v; }
static float fget(const u8 *p) { union { u32 u; float f; } x; x.u = get(p, 4); return x.f; }
static void fput(u8 *p, float f) { union { u32 u; float f; } x; x.f = f; put(p, 4, x.u); }

/* Threshold rows 0..15 (High Temp 1-4, Low Voltage 1-4, High Voltage 1-4, Over Current 1-4):
 * the offset of the Detect (cancel 0) or Cancel (1) value; High Temp takes 1 byte, the others 2. */
static int thr(int row, int cancel) { return row < 4 ? 2 * row + cancel : 8 + 4 * (row - 4) + 2 * cancel; }
static int thval(int row, int cancel) { return sget(buc.par + thr(row, cancel), row < 4 ? 1 : 2); }

/* Sets the defaults at power-on: nothing alarms with them. */
static void start(void)
{
    static const short ht[4] = {85, 85, 85, 85}, lv[4] = {200, 100, 40, 40}, hv[4] = {280, 140, 60, 60},
                       oc[4] = {50, 30, 30, 30};
    int i;

    if (buc.started)
        return;
    buc.started = 1;
    buc.on = buc.fan = time(NULL);
    for (i = 0; i < 4; i++) {
        buc.par[thr(i, 0)] = ht[i];                   buc.par[thr(i, 1)] = ht[i] - 5;
        put(buc.par + thr(4 + i, 0), 2, lv[i]);       put(buc.par + thr(4 + i, 1), 2, lv[i] + 10);
        put(buc.par + thr(8 + i, 0), 2, hv[i]);       put(buc.par + thr(8 + i, 1), 2, hv[i] - 10);
        put(buc.par + thr(12 + i, 0), 2, oc[i]);      put(buc.par + thr(12 + i, 1), 2, oc[i] - 5);
    }
    put(buc.par + P_PWRLIM, 2, 450);
    buc.par[P_VSWR] = 20;
    put(buc.par + P_VSWRMASK, 2, 300);
    buc.par[P_FANSTART] = 40; buc.par[P_FANSTOP] = 35; buc.par[P_FANCTRL] = 45;
    buc.par[P_DUTYMAX] = 100; buc.par[P_DUTYMIN] = 20; buc.par[P_RATIO] = 5;
    put(buc.par + P_FANLIFE, 4, 3000000);
    fput(buc.par + P_SENSOR + 4, 10);   /* sensor gains: PS Volt/Vadc, Temp deg C/Vadc, IDS Amp/Vadc */
    fput(buc.par + P_SENSOR + 12, 100);
    fput(buc.par + P_SENSOR + 20, 2);
    buc.ver[0][0] = buc.ver[1][0] = 1;
    buc.pwcls = 40;
    buc.led = 1;
    for (i = 0; i < 5; i++)   /* unused temperatures are 127 */
        buc.dactab[0][5 * i] = buc.dactab[1][5 * i] = 127;
    for (i = 0; i < 5; i++)
        buc.patemp[2 * i] = 127;
    for (i = 0; i < 16; i++) { /* power offsets at -40, +25 and +60 degC */
        buc.comptab[i][0] = -40; buc.comptab[i][3] = 25; buc.comptab[i][6] = 60;
    }
    for (i = 0; i < 2; i++) { /* power = DATA / 40 - 40 dBm, Fwd and Rev */
        fput(buc.poly + 4 * i, -40);
        fput(buc.poly + 8 + 4 * i, 0.025f);
    }
}

/* Output power in tenths of dBm: rated 43.0 dBm less the attenuator; the detector's floor when off. */
static int power(void) { return buc.tx ? 430 - 5 * buc.att : -300; }

/* Temperatures in deg.C: TEMP1 (PS), TEMP2 (HPA), TEMP3 (M&C), TEMP4; the HPA heats with its output. */
static int hpa_heat(void) { return buc.tx ? 35 - buc.att / 4 : 0; }

static int duty(void)
{
    int t = 30 + hpa_heat(), d;

    if (buc.fanmode)
        return buc.fanduty;
    if (t < (signed char)buc.par[P_FANSTOP] || (t < (signed char)buc.par[P_FANSTART] && !buc.tx))
        return 0;
    d = buc.par[P_DUTYMIN] + (t - (signed char)buc.par[P_FANCTRL]) * buc.par[P_RATIO];
    if (d < buc.par[P_DUTYMIN]) d = buc.par[P_DUTYMIN];
    return d > buc.par[P_DUTYMAX] ? buc.par[P_DUTYMAX] : d;
}

static int temp(int ch)
{
    switch (ch) {
    case 0: return 28 + (buc.tx ? 6 : 0);
    case 1: return 30 + hpa_heat() - duty() / 10;
    case 2: return 33;
    default: return 26;
    }
}

/* Supply voltages in tenths of a Volt: CH1 (DC input) sags with the PA drawing, CH2..CH4. */
static int volt(int ch) { static const short v[4] = {240, 120, 50, 50}; return v[ch] - (ch == 0 && buc.tx ? 4 : 0); }

/* Drain currents in tenths of an Amp: IDS1 (HPA) follows the output power, IDS2 the driver. */
static int ids(int ch) { return !buc.tx ? 0 : ch == 0 ? 36 - buc.att / 2 : ch == 1 ? 12 : 0; }

static u32 minutes(time_t since) { return (u32)((time(NULL) - since) / 60); }

/* Raises an alarm past its Detect threshold, and clears it back past its Cancel one. */
static void hyst(int a, int value, int detect, int cancel, int high)
{
    if (high ? value >= detect : value <= detect)
        buc.alm[a] = 1;
    else if (high ? value <= cancel : value >= cancel)
        buc.alm[a] = 0;
}

/* Works the alarms out from the state, and latches them into the log. */
static void update(void)
{
    int i, sum = 0;

    start();
    buc.alm[A_PLL] = buc.pllref == 1;  /* no external reference reaches the stand-in */
    buc.alm[A_OVERPWR] = buc.tx && power() > sget(buc.par + P_PWRLIM, 2);
    buc.alm[A_FANLIFE] = minutes(buc.fan) >= get(buc.par + P_FANLIFE, 4);
    for (i = 0; i < 3; i++)
        hyst(A_TEMP1 + i, temp(i), thval(i, 0), thval(i, 1), 1);
    buc.alm[A_TEMP] = buc.alm[A_TEMP1] | buc.alm[A_TEMP2] | buc.alm[A_TEMP3];
    hyst(A_DC1, volt(0), thval(4, 0), thval(4, 1), 0);
    if (!buc.alm[A_DC1])
        hyst(A_DC1, volt(0), thval(8, 0), thval(8, 1), 1);
    buc.alm[A_DC] = buc.alm[A_DC1];
    for (i = 0; i < 4; i++)
        hyst(A_CUR1 + i, ids(i), thval(12 + i, 0), thval(12 + i, 1), 1);
    buc.alm[A_CUR] = buc.alm[A_CUR1] | buc.alm[A_CUR2] | buc.alm[A_CUR3] | buc.alm[A_CUR4];
    for (i = 1; i < NALM; i++)
        sum |= buc.alm[i];
    buc.alm[A_SUM] = sum;
    for (i = 0; i < NALM; i++)
        buc.log[i] |= buc.alm[i];
}

/* ---- User commands ---- */

/* A Set of one stored value, p3, refused above max; and a Get of one, as the reply's one byte. */
#define SET1(name, field, max) \
    u8 GENBUC_##name(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6) \
    { if (p3 > max) return ERR; update(); buc.field = p3; update(); return 0; }
#define GET1(name, field) \
    u8 GENBUC_##name(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6) { update(); p2[0] = buc.field; return 0; }

/* A Get of a stored block of bytes as the reply, and its Set from p1. */
#define GETBLK(name, field) \
    u8 GENBUC_##name(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6) \
    { update(); memcpy(p2, buc.field, sizeof buc.field); return 0; }
#define SETBLK(name, field) \
    u8 GENBUC_##name(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6) \
    { update(); memcpy(buc.field, p1, sizeof buc.field); return 0; }

/* Reply: PA status (1: 1 ON), PA power (2, signed tenths dBm), temperature max (1, signed deg.C),
 * step attenuator (1, 0.5 dB steps), band filter (1: 0 Standard, 1 Universal), PLL reference
 * (1: 0 Internal, 1 External), LED (1: 1 Enable), Ext.Mute control (1: 1 Enable), OFF selector
 * (1: 0 Open, 1 Short): the nine fields of the CSV header Hdr1. */
u8 GENBUC_GSYSSTATUS(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    int t = temp(0) > temp(1) ? temp(0) : temp(1);

    update();
    p2[0] = buc.tx;
    put(p2 + 1, 2, power());
    p2[3] = temp(2) > t ? temp(2) : t;
    p2[4] = buc.att; p2[5] = buc.band; p2[6] = buc.pllref; p2[7] = buc.led;
    p2[8] = buc.emute; p2[9] = buc.offsel;
    return 0;
}

/* p3: 1 TX on, 0 off. */
SET1(SPAONOFF, tx, 1)

/* p3: the BUC address, 0..15. */
SET1(SBUCADR, adr, 15)

/* p3: the step attenuator in 0.5 dB steps (the index of cmbSatt). */
SET1(SATTGAIN, att, 60)

/* p3: 0 Standard, 1 Universal. */
SET1(SBANDFILT, band, 1)

/* p3: 0 Internal, 1 External. */
SET1(SPLLREF, pllref, 1)

/* p3: 1 Enable, 0 Disable. */
SET1(SLEDONOFF, led, 1)

/* p3: Transmit On/Off Control, 1 Enable, 0 Disable; p4: "TX ON" in it, 0 Open, 1 Short. */
u8 GENBUC_SEXTPSONOFF(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    if (p3 > 1 || p4 > 1) return ERR;
    update(); buc.emute = p3; buc.offsel = p4;
    return 0;
}

/* Resets the fan's operation timer (ResetTimer). */
u8 GENBUC_RFANSTATUS(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    update(); buc.fan = time(NULL); update();
    return 0;
}

/* Reply: the NALM alarm flags (1 each, 1 = alarm), then the total operation time (4, minutes). */
u8 GENBUC_GSYSALARM(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    update();
    memcpy(p2, buc.alm, NALM);
    put(p2 + NALM, 4, minutes(buc.on));
    return 0;
}

/* Reply: the latched alarm flags, in GSYSALARM's order. */
u8 GENBUC_GALARMLOG(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    update();
    memcpy(p2, buc.log, NALM);
    return 0;
}

/* Clears the latched alarms. */
u8 GENBUC_RALARMLOG(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    update();
    memset(buc.log, 0, NALM);
    return 0;
}

/* Reply: fan duty cycle (1, %), fan lifetime alarm (1, 1 = alarm), the fan's operation time (4, minutes). */
u8 GENBUC_GFANSTATUS(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    update();
    p2[0] = duty();
    p2[1] = buc.alm[A_FANLIFE];
    put(p2 + 2, 4, minutes(buc.fan));
    return 0;
}

/* Reply: TEMP1 (PS), TEMP2 (HPA), TEMP3 (M&C), TEMP4 (1 each, signed deg.C). */
u8 GENBUC_GTEMP_CH(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    int i;

    update();
    for (i = 0; i < 4; i++)
        p2[i] = temp(i);
    return 0;
}

/* Reply: PS voltage monitors 1..4 (2 each, tenths of a Volt). */
u8 GENBUC_GPSOUT_CH(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    int i;

    update();
    for (i = 0; i < 4; i++)
        put(p2 + 2 * i, 2, volt(i));
    return 0;
}

/* Reply: output power Fwd, then Rev (2 each, signed tenths dBm); Rev is 20 dB below Fwd. */
u8 GENBUC_GPAPWR(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    update();
    put(p2, 2, power());
    put(p2 + 2, 2, buc.tx ? power() - 200 : power());
    return 0;
}

/* Reply: IDS monitors 1..4 (2 each, tenths of an Amp). */
u8 GENBUC_GIDSRAWDATA(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    int i;

    update();
    for (i = 0; i < 4; i++)
        put(p2 + 2 * i, 2, ids(i));
    return 0;
}

/* Reply: the BUC address (1). */
GET1(GBUCADR, adr)

/* info: a buffer that receives the BUC information text, zero-terminated; reply: power class (2). */
u8 GENBUC_GBUCINFO(u8 *p1, u8 *p2, u8 *info, u32 p4, u32 p5, u32 p6)
{
    update();
    strcpy((char *)info, buc.info);
    put(p2, 2, buc.pwcls);
    return 0;
}

/* Reply: active version (major 1, minor 1), active selection (1: bank 1 or 2), then the same for
 * the deactive bank. */
u8 GENBUC_GSOFTWAREVER_EX(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    int i;

    update();
    for (i = 0; i < 2; i++) {
        int bank = i == 0 ? buc.active : !buc.active;
        p2[3 * i] = buc.ver[bank][0];
        p2[3 * i + 1] = buc.ver[bank][1];
        p2[3 * i + 2] = bank + 1;
    }
    return 0;
}

/* p3: 1 enters the software update mode (a new file is awaited), 0 leaves it. */
u8 GENBUC_PROG_UPDATE(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    if (p3 > 1) return ERR;
    update(); buc.updating = p3; buc.received = 0;
    return 0;
}

/* path: the file to send, in the update mode; a missing or empty file is an error. */
u8 GENBUC_SENDFILE(u8 *p1, u8 *p2, const char *path, u32 p4, u32 p5, u32 p6)
{
    FILE *f;
    int c;

    update();
    if (!buc.updating || path == NULL || (f = fopen(path, "rb")) == NULL)
        return ERR;
    buc.size = 0; buc.sum = 0;
    while ((c = fgetc(f)) != EOF) {
        buc.size++;
        buc.sum += c;
    }
    fclose(f);
    buc.received = buc.size > 0;
    return buc.received ? 0 : ERR;
}

/* Reply: received (1: 1 yes), the file's size (4, bytes) and byte sum (2). */
u8 GENBUC_STATUSFILE(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    update();
    p2[0] = buc.received;
    put(p2 + 1, 4, buc.received ? buc.size : 0);
    put(p2 + 5, 2, buc.received ? buc.sum : 0);
    return 0;
}

/* Restarts the BUC: a received file becomes the running software, in the other bank, one minor
 * version on; the latched alarms, kept in RAM, are lost. */
static u8 restart(void)
{
    update();
    if (buc.received) {
        buc.ver[!buc.active][0] = buc.ver[buc.active][0];
        buc.ver[!buc.active][1] = buc.ver[buc.active][1] + 1;
        buc.active = !buc.active;
    }
    buc.updating = buc.received = 0;
    memset(buc.log, 0, NALM);
    update();
    return 0;
}

u8 GENBUC_BUC_RST(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6) { return restart(); }

/* p3: the carrier frequency in MHz. */
SET1(SCARFREQ, carrier, 0xFFFF)

/* Reply: the step attenuator (1, 0.5 dB steps). */
GET1(GATTGAIN, att)

/* Reply: the band filter (1: 0 Standard, 1 Universal). */
GET1(GBANDFILT, band)

/* Reply: the PLL reference (1: 0 Internal, 1 External). */
GET1(GPLLREF, pllref)

/* Reply: Transmit On/Off Control (1: 1 Enable), "TX ON" in it (1: 0 Open, 1 Short). */
u8 GENBUC_GEXTPSONOFF(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    update();
    p2[0] = buc.emute;
    p2[1] = buc.offsel;
    return 0;
}

/* p3: the fan control, 0 by temperature (the FAN thresholds), 1 at SFANCTRLDUTY's duty. */
SET1(SFANCTRLMODE, fanmode, 1)

/* p3: the fan duty cycle, 0..100 %. */
SET1(SFANCTRLDUTY, fanduty, 100)

/* ---- Service commands ---- */

/* Reply, Fwd then Rev in each row: DATA (2, detector counts 0..4095), RAW (2, signed tenths dBm),
 * CALC (2, signed tenths dBm: GPAPOLYTABLE's polynomial of DATA). */
u8 GENBUC_GPARAWPOWER(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    int i, k;

    update();
    for (i = 0; i < 2; i++) {
        int raw = i == 0 || !buc.tx ? power() : power() - 200;
        int data = 4 * (raw + 400);
        float y = 0, x = 1;

        data = data < 0 ? 0 : data > 4095 ? 4095 : data;
        for (k = 0; k < 6; k++, x *= data)
            y += fget(buc.poly + 8 * k + 4 * i) * x;
        put(p2 + 2 * i, 2, data);
        put(p2 + 4 + 2 * i, 2, raw);
        put(p2 + 8 + 2 * i, 2, (int)(y * 10 + (y < 0 ? -0.5f : 0.5f)));
    }
    return 0;
}

/* p3: the frequency table's address 0..15; reply: three rows of TEMP # (1, signed deg.C), Fwd and
 * Rev offsets (1 each, signed tenths dB, within 5.0 dB). */
u8 GENBUC_GPACOMPTABLE(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    if (p3 > 15) return ERR;
    update();
    memcpy(p2, buc.comptab[p3], sizeof buc.comptab[p3]);
    return 0;
}

/* p3: address 0..15; p1: GPACOMPTABLE's reply layout. */
u8 GENBUC_SPACOMPTABLE(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    int i;

    if (p3 > 15) return ERR;
    for (i = 0; i < 3; i++)
        if (abs((signed char)p1[3 * i + 1]) > 50 || abs((signed char)p1[3 * i + 2]) > 50) return ERR;
    update();
    memcpy(buc.comptab[p3], p1, sizeof buc.comptab[p3]);
    return 0;
}

/* p3: address 0..15; reply: its frequency (2, MHz). */
u8 GENBUC_GPAFREQTABLE(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    if (p3 > 15) return ERR;
    update();
    put(p2, 2, buc.freq[p3]);
    return 0;
}

/* p3: address 0..15; p4: its frequency in MHz. */
u8 GENBUC_SPAFREQTABLE(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    if (p3 > 15 || p4 > 0xFFFF) return ERR;
    update();
    buc.freq[p3] = p4;
    return 0;
}

/* Reply: the coefficients a0..a5 of y = a0 + a1x + ... + a5x^5, a row each, Fwd then Rev (4 each,
 * IEEE single). */
GETBLK(GPAPOLYTABLE, poly)

/* p1: GPAPOLYTABLE's reply layout. */
SETBLK(SPAPOLYTABLE, poly)

/* p3: 0 the VVAs, 1 the VGSs; reply: a row each for channels 1 and 2: Mode (1: 0 TBL, 1 EXT),
 * ExtData (2, 0..4095), CmpData (2, 0..4095). */
u8 GENBUC_GDACCORR(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    if (p3 > 1) return ERR;
    update();
    memcpy(p2, buc.daccorr[p3], sizeof buc.daccorr[p3]);
    return 0;
}

/* p3: 0 the VVAs, 1 the VGSs; p1: GDACCORR's reply layout. */
u8 GENBUC_SDACCORR(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    int i;

    if (p3 > 1) return ERR;
    for (i = 0; i < 2; i++)
        if (p1[5 * i] > 1 || get(p1 + 5 * i + 1, 2) > 4095 || get(p1 + 5 * i + 3, 2) > 4095) return ERR;
    update();
    memcpy(buc.daccorr[p3], p1, sizeof buc.daccorr[p3]);
    return 0;
}

/* p3: 0 the VVAs, 1 the VGSs; reply: rows Tp0..Tp4 of TEMP # (1, signed deg.C, 127 unused) and the
 * DAC values of channels 1 and 2 (2 each, 0..4095). */
u8 GENBUC_GDACTABLE(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    if (p3 > 1) return ERR;
    update();
    memcpy(p2, buc.dactab[p3], sizeof buc.dactab[p3]);
    return 0;
}

/* p3: 0 the VVAs, 1 the VGSs; p1: GDACTABLE's reply layout. */
u8 GENBUC_SDACTABLE(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    int i;

    if (p3 > 1) return ERR;
    for (i = 0; i < 5; i++)
        if (get(p1 + 5 * i + 1, 2) > 4095 || get(p1 + 5 * i + 3, 2) > 4095) return ERR;
    update();
    memcpy(buc.dactab[p3], p1, sizeof buc.dactab[p3]);
    return 0;
}

/* p3: the variable capacitor's state 0..31. */
u8 GENBUC_SIFEQCAP(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    if (p3 > 31) return ERR;
    update();
    buc.cap = p3;
    return 0;
}

/* Reply: the variable capacitor's state (1), and the Cs it switches in (2, tenths of pF): 0.5 pF
 * and 0.1 pF a step. */
u8 GENBUC_GIFEQCAP(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    update();
    p2[0] = buc.cap;
    put(p2 + 1, 2, 5 + buc.cap);
    return 0;
}

/* Reply: the Threshold Parameter block (NPAR bytes): Detect and Cancel, row by row, of High Temp
 * 1-4 (1 each, signed deg.C), Low Voltage 1-4, High Voltage 1-4 (2 each, tenths of a Volt) and
 * Over Current 1-4 (2 each, tenths of an Amp); Power Limit (2, signed tenths dBm), VSWR (1, tenths),
 * VSWR Mask (2, signed tenths dBm), FAN Start, Stop and Control Temp (1 each, signed deg.C), FAN
 * Duty Max and min (1 each, %), FAN Duty Ratio (1, %/deg.C), FAN Life (4, minutes); the PS, Temp
 * and IDS sensors' Offset and Gain (4 each, IEEE single); the Temp sensor selection of FAN, PA TBL,
 * VVA TBL and VGS TBL (1 each: 0 TBL, 1 EXT). */
u8 GENBUC_GPARAMVAL(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    update();
    memcpy(p2, buc.par, NPAR);
    return 0;
}

/* p1: GPARAMVAL's reply layout. */
u8 GENBUC_SPARAMVAL(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    int i;

    for (i = 0; i < 4; i++)
        if (p1[P_SEL + i] > 1) return ERR;
    update();
    memcpy(buc.par, p1, NPAR);
    update();
    return 0;
}

/* Restarts the BUC, as BUC_RST does. */
u8 GENBUC_BUC_REBOOT(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6) { return restart(); }

/* info: the BUC information text, zero-terminated (255 characters at most); p4: the power class. */
u8 GENBUC_SBUCINFO(u8 *p1, u8 *p2, const u8 *info, u32 p4, u32 p5, u32 p6)
{
    if (info == NULL || p4 > 0xFFFF) return ERR;
    update();
    snprintf(buc.info, sizeof buc.info, "%s", (const char *)info);
    buc.pwcls = p4;
    return 0;
}

/* Reply: rows Tp0..Tp4 of TEMP # (1, signed deg.C, 127 unused) and the PA gain offset (1, signed
 * tenths dB). */
GETBLK(GPATEMPTABLE, patemp)

/* p1: GPATEMPTABLE's reply layout. */
SETBLK(SPATEMPTABLE, patemp)

/* Reply: the ADC counts (2 each, 0..4095 over 0..5 Vadc) behind TEMP1..4, PS1..4 and IDS1..4:
 * Vadc = Monitor / Gain + Offset, with the threshold block's sensor offsets and gains. */
u8 GENBUC_GPARAWDATA(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    int i;

    update();
    for (i = 0; i < 12; i++) {
        int g = i < 4 ? 1 : i < 8 ? 0 : 2; /* sensor: 0 PS, 1 Temp, 2 IDS */
        float mon = i < 4 ? temp(i) : i < 8 ? volt(i - 4) / 10.0f : ids(i - 8) / 10.0f;
        float gain = fget(buc.par + P_SENSOR + 8 * g + 4);
        float v = (gain != 0 ? mon / gain : 0) + fget(buc.par + P_SENSOR + 8 * g);
        int n = (int)(v * 4095 / 5 + 0.5f);
        put(p2 + 2 * i, 2, n < 0 ? 0 : n > 4095 ? 4095 : n);
    }
    return 0;
}

/* Reply: PA over-detection (1: 1 on), its level (2, signed tenths dBm). */
u8 GENBUC_GPAOVERDET(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    update();
    p2[0] = buc.overdet;
    put(p2 + 1, 2, buc.overlvl);
    return 0;
}

/* p3: PA over-detection, 1 on, 0 off; p4: its level in tenths dBm (two's complement, 2 bytes). */
u8 GENBUC_SPAOVERDET(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    if (p3 > 1 || p4 > 0xFFFF) return ERR;
    update();
    buc.overdet = p3;
    buc.overlvl = (short)p4;
    return 0;
}

/* p3: 0 the VVAs, 1 the VGSs; p4: channel 1 or 2; p5: its DAC value 0..4095, as ExtData. */
u8 GENBUC_SDACDATA(u8 *p1, u8 *p2, u32 p3, u32 p4, u32 p5, u32 p6)
{
    if (p3 > 1 || p4 < 1 || p4 > 2 || p5 > 4095) return ERR;
    update();
    put(buc.daccorr[p3] + 5 * (p4 - 1) + 1, 2, p5);
    return 0;
}

/* p3: 0 user commands only, 1 service commands allowed. */
SET1(SCMDALLOW, allow, 1)
