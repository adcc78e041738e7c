/* Stand-in for the DC590B controller's USB driver FTD2XX.DLL and the demo board behind it:
   the controller's command text (s, p, Sxx, Q, R, Z, Mx) drives a simulated I2C bus with the
   regulator chip (68/69), the board's microcontroller (6E/6F) and the GPIO expander (C0/C1),
   and its answers queue up for FT_GetQueueStatus and FT_Read. Setting the environment
   variable DC590B_ABSENT makes the device absent. */
#include <stdlib.h>
#include <string.h>

static char rxq[4096];
static unsigned rxn;

static unsigned char reg[256], ptr;      /* regulator registers and register pointer */
static unsigned char mode, direct_en;    /* micro: 1 normal, 2 direct, 3 sequence */
static unsigned char table[25];          /* micro: sequence table */
static unsigned char gpio[2];
static int dev, nbyte, expect_addr;      /* addressed device (0 none), bytes since address */
static unsigned char cmd;                /* micro: command of the current write */
static int opened;

static void reset(void)
{
    memset(reg, 0, sizeof reg);
    reg[0x23] = reg[0x24] = reg[0x26] = reg[0x27] = reg[0x29] = reg[0x2A] = 0x19;
    reg[0x32] = reg[0x33] = 0x19;
    reg[0x25] = 0xFF;
    reg[0x02] = 0x20;
    ptr = 0;
    mode = 1;
    direct_en = 0;
    memset(table, 0, sizeof table);
    gpio[0] = gpio[1] = 0;
    dev = nbyte = expect_addr = 0;
    rxn = 0;
}

static void put(char c)
{
    if (rxn < sizeof rxq)
        rxq[rxn++] = c;
}

static int hexval(char c)
{
    if (c >= '0' && c <= '9') return c - '0';
    if (c >= 'a' && c <= 'f') return c - 'a' + 10;
    if (c >= 'A' && c <= 'F') return c - 'A' + 10;
    return 0;
}

static unsigned char on(void)
{
    return reg[0x10] | (mode == 2 ? direct_en : 0x3F);
}

static unsigned char adc(double v)
{
    int c = (int)(v / 4.096 * 256 + 0.5);
    return c > 255 ? 255 : c;
}

/* Buck or LDO2 output: DTV1 or, while VCCR's standby bit is set, DTV2, times the divider */
static double dac_out(int dtv1, int stby, double rup, double rlo)
{
    int code = reg[(reg[0x20] & stby) ? dtv1 + 1 : dtv1] & 0x1F;
    return (0.3625 + 0.0125 * code) * (1 + rup / rlo);
}

static unsigned char reading(int i)
{
    static const double ldo4[4] = { 2.8, 2.5, 1.8, 3.3 };
    unsigned char o = on();

    switch (i) {
    case 0: return adc(3.6 / 2);
    case 1: return adc(0.8 * (1 + 511.0 / 1020));
    case 2: return (o & 0x10) ? adc(dac_out(0x32, 0x80, 604, 768)) : 0;
    case 3: return (o & 0x20) ? adc(2.8) : 0;
    case 4: return (o & 0x40) ? adc(ldo4[(reg[0x33] >> 5) & 3]) : 0;
    case 5: return (o & 0x01) ? adc(dac_out(0x23, 0x02, 604, 768)) : 0;
    case 6: return (o & 0x02) ? adc(dac_out(0x26, 0x08, 715, 422)) : 0;
    case 7: return (o & 0x04) ? adc(dac_out(0x29, 0x20, 681, 787)) : 0;
    case 8: return (o & 0x08) ? adc(0.8 * (1 + 1000.0 / 316) / 2) : 0;
    case 9: return 0xFF;
    default: return mode;
    }
}

static void write_byte(unsigned char b)
{
    if (expect_addr) {
        expect_addr = 0;
        nbyte = 0;
        if (b == 0x68 || b == 0x69 || b == 0x6E || b == 0x6F || b == 0xC0 || b == 0xC1) {
            dev = b;
        } else {
            dev = 0;
            put('N');
        }
        return;
    }
    if (dev == 0x68) {
        if (nbyte == 0)
            ptr = b;
        if (ptr == 0x21)                 /* CLIRQ clears IRQSTAT */
            reg[0x02] = 0;
        if (nbyte > 0)
            reg[ptr++] = b;
    } else if (dev == 0x6E) {
        if (nbyte == 0) {
            cmd = b;
            if (b == 0x0A) mode = 3;
            if (b == 0x0B) mode = 2;
            if (b == 0x0C) mode = 1;
        } else if (cmd == 0x0D && nbyte <= 25) {
            table[nbyte - 1] = b;
        } else if (cmd == 0x0F && nbyte == 1) {
            direct_en = b;
        }
    } else if (dev == 0xC0) {
        gpio[nbyte ? 1 : 0] = b;
    }
    nbyte++;
}

static unsigned char read_byte(void)
{
    int i = nbyte++;

    if (dev == 0x69) {
        unsigned char p = ptr++;
        if (p == 0x13) {
            unsigned char o = on();
            return 1 | ((o & 0x7F) << 1);
        }
        return reg[p];
    }
    if (dev == 0x6F)
        return cmd == 0x0E ? table[i % 25] : reading(i % 11);   /* 0E reads the table back */
    /* GPIO expander: bit 3 of the first byte is the IRQ line, low while IRQSTAT != 0 */
    if (i == 0)
        return (gpio[0] & ~0x08) | (reg[0x02] ? 0 : 0x08);
    return gpio[1];
}

unsigned int FT_OpenEx(const char *name, int flags, int *handle)
{
    const char *absent = getenv("DC590B_ABSENT");

    if ((absent && *absent) || strcmp(name, "USB SERIAL CONTROLLER") != 0 || flags != 2)
        return 2;
    *handle = 1;
    opened = 1;
    reset();
    return 0;
}

unsigned int FT_SetTimeouts(unsigned h, unsigned rd, unsigned wr)
{
    return 0;
}

unsigned int FT_GetQueueStatus(int h, unsigned *rx)
{
    if (!opened)
        return 1;                        /* FT_INVALID_HANDLE */
    *rx = rxn;
    return 0;
}

unsigned int FT_Read(int h, char *buf, unsigned size, unsigned *got)
{
    unsigned n = size < rxn ? size : rxn;

    if (!opened)
        return 1;
    memcpy(buf, rxq, n);
    memmove(rxq, rxq + n, rxn - n);
    rxn -= n;
    *got = n;
    return 0;
}

unsigned int FT_Write(int h, const char *buf, unsigned size, unsigned *written)
{
    static const char hex[] = "0123456789ABCDEF";
    unsigned i;

    if (!opened)
        return 1;
    for (i = 0; i < size; i++) {
        char c = buf[i];
        if (c == 's') {
            expect_addr = 1;
        } else if (c == 'p') {
            dev = 0;
            expect_addr = 0;
        } else if (c == 'S' && i + 2 < size) {
            write_byte(hexval(buf[i + 1]) << 4 | hexval(buf[i + 2]));
            i += 2;
        } else if ((c == 'Q' || c == 'R') && (dev == 0x69 || dev == 0x6F || dev == 0xC1)) {
            unsigned char b = read_byte();
            put(hex[b >> 4]);
            put(hex[b & 15]);
        } else if (c == 'Z') {
            put('\n');
        } else if (c == 'M') {
            i++;
        }
    }
    *written = size;
    return 0;
}

unsigned int FT_Close(int h)
{
    opened = 0;
    return 0;
}
