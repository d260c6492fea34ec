/*
 * Stand-in for the vendor's device library nisdGENBUCcmd.dll, which (with the BUC behind it)
 * can't be had here. Built as libnisdGENBUCcmd.so beside the program, where Mono finds it for the
 * Declare statements of src/RefDLL.vb. It opens no port and talks to no device: it keeps the
 * device's settings in memory and answers each command from them.
 *
 * Every command: GENBUC_X(p1 = data bytes sent, p2 = reply bytes, p3..p6 = numeric arguments),
 * returning 0 when done. Values in p1/p2 are high byte first, signed ones two's complement.
 */
#include <netdb.h>
#include <stdio.h>
#include <string.h>
#include <sys/stat.h>

typedef unsigned char u8;
typedef unsigned int u32;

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
