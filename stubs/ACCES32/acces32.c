/* Stand-in for ACCES32.dll, the Windows port I/O DLL, which is not to be had here. It stands for
 * the driver and the cards behind it: a plain space of 65536 byte ports, zero at first. Where the
 * environment variable ACCES32_PORTS names a file, that file (64 KiB, created zeroed) is the port
 * space, shared with whoever else maps it. Where it can't be opened, the driver counts as absent:
 * every read answers 0xAA55 and writes are dropped. */
#include <fcntl.h>
#include <stdlib.h>
#include <sys/mman.h>
#include <unistd.h>

#define PORTS 65536

static unsigned char *space(void)
{
    static unsigned char plain[PORTS];
    static unsigned char *ports;
    static int opened;
    if (!opened) {
        const char *path = getenv("ACCES32_PORTS");
        opened = 1;
        if (path == NULL || *path == '\0') {
            ports = plain;
        } else {
            int fd = open(path, O_RDWR | O_CREAT, 0666);
            if (fd >= 0) {
                if (ftruncate(fd, PORTS) == 0) {
                    void *map = mmap(NULL, PORTS, PROT_READ | PROT_WRITE, MAP_SHARED, fd, 0);
                    if (map != MAP_FAILED)
                        ports = map;
                }
                close(fd);
            }
        }
    }
    return ports;
}

short VBInPortB(int port)
{
    unsigned char *p = space();
    return p ? p[port & 0xFFFF] : (short)0xAA55;
}

short VBInPort(int port)
{
    unsigned char *p = space();
    return p ? (short)(p[port & 0xFFFF] | p[(port + 1) & 0xFFFF] << 8) : (short)0xAA55;
}

short VBOutPortB(int port, unsigned char value)
{
    unsigned char *p = space();
    if (p)
        p[port & 0xFFFF] = value;
    return 0;
}
