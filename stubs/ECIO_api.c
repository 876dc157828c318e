/* Stand-in for the ECIO board and its Windows driver ECIO_api.dll, built as libECIO_api.so,
 * which Mono loads for "ECIO_api.dll". It simulates ECIO_BOARDS boards (1 when unset), each
 * with the ID vid_12bf&pid_f030, running a loopback firmware that sends back what it gets. */
#include <stdlib.h>
#include <string.h>
#include <strings.h>

static int board_open;

static int boards(const char *id)
{
    const char *n = getenv("ECIO_BOARDS");
    if (strcasecmp(id, "vid_12bf&pid_f030") != 0)
        return 0;
    return n ? atoi(n) : 1;
}

int ECIO_GetDeviceCount(const char *id)
{
    return boards(id);
}

int ECIO_Open(int index, const char *id)
{
    if (index < 0 || index >= boards(id))
        return 0;
    board_open = 1;
    return 1;
}

int ECIO_Transmit(const unsigned char *dataOut, int lenOut, int *actualOut,
                  unsigned char *dataIn, int expectedIn, int *actualIn, int timeout)
{
    int n = lenOut < expectedIn ? lenOut : expectedIn;
    (void)timeout;
    *actualOut = 0;
    *actualIn = 0;
    if (!board_open)
        return 0;
    memcpy(dataIn, dataOut, n);
    *actualOut = lenOut;
    *actualIn = n;
    return 1;
}

int ECIO_Close(void)
{
    int was_open = board_open;
    board_open = 0;
    return was_open;
}
