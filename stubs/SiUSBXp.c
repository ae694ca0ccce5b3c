/* Stand-in for the SiUSBXp.dll driver (USBXpress) and the servo behind it, built as
   libSiUSBXp.so next to JalvoRo.exe. It is not the driver: it holds the servo's 58 settings
   bytes, takes them from each valid frame that the program writes, and answers every queue
   check with a burst of status frames built from them. While a file named servo-unplugged
   exists in the current folder it reports no bytes, as a servo off its cable. */
#include <string.h>
#include <unistd.h>

#define FRAMES 29
#define BURST (1 + FRAMES * 40 + 3)

static unsigned char settings[58] = {
    [0] = 4, [1] = 200, [4] = 5, [5] = 220, [9] = 200, [15] = 30,
    [20] = 29, [21] = 76, [22] = 5, [23] = 220, [27] = 1, [35] = 100};
static unsigned char burst[BURST];
static int burst_length;

static void put16(unsigned char *p, int value)
{
    p[0] = (value >> 8) & 255;
    p[1] = value & 255;
}

int SI_GetNumDevices(int *num_devices)
{
    *num_devices = 1;
    return 0;
}

int SI_Open(int device, int *handle)
{
    *handle = device + 1;
    return 0;
}

int SI_SetFlowControl(int handle, unsigned char cts, unsigned char rts, unsigned char dtr,
                      unsigned char dsr, unsigned char dcd, int xonxoff)
{
    return 0;
}

/* A frame is 189 bytes: 128-185 the settings, 186/187 their sum (high byte first), 188 = 88. */
int SI_Write(int handle, unsigned char *buffer, int to_write, int *written, int overlapped)
{
    int i, sum = 0;
    for (i = 128; i <= 185 && to_write == 189; i++)
        sum += buffer[i];
    if (to_write == 189 && buffer[188] == 88 && buffer[186] * 256 + buffer[187] == sum)
        memcpy(settings, buffer + 128, 58);
    *written = to_write;
    return 0;
}

/* One idle byte, a status frame for each settings address 0, 2, ..., 56, three idle bytes. */
int SI_CheckRXQueue(int handle, int *bytes_in_queue, int *queue_status)
{
    int n, i, sum;
    memset(burst, 0, BURST);
    for (n = 0; n < FRAMES; n++) {
        unsigned char *frame = burst + 1 + n * 40;
        put16(frame, 6000); /* supply, 12.00 V; current 0 */
        put16(frame + 4, (settings[20] * 256 + settings[21]) / 5); /* position in us */
        frame[33] = n * 2;
        frame[34] = settings[n * 2 + 1];
        frame[35] = settings[n * 2];
        for (i = 0, sum = 0; i < 36; i++)
            sum += frame[i];
        put16(frame + 36, sum);
        frame[38] = 0x79;
        frame[39] = 0x7A;
    }
    burst_length = access("servo-unplugged", F_OK) == 0 ? 0 : BURST;
    *bytes_in_queue = burst_length;
    *queue_status = 0;
    return 0;
}

int SI_Read(int handle, unsigned char *buffer, int to_read, int *returned, int overlapped)
{
    *returned = to_read < burst_length ? to_read : burst_length;
    memcpy(buffer, burst, *returned);
    return 0;
}
