/*
 * Stand-in for the Windows calls the monitors make (kernel32, winmm) and for the USB-IO3 boards
 * themselves (a device: a plain stand-in). One library, linked beside each program under the
 * names that Mono looks for, so that all of them share one state.
 *
 * Each device id is a board of its own. A board keeps its 32 output bytes; its input pins and its
 * extension status come from a plain text settings file, named by an environment setting and read
 * again at every command. While that file is missing the board is unplugged. Every command and its
 * reply is written to standard error. board_lose_replies makes a board miss replies, as one that
 * does not answer in time.
 *
 * Settings file: one item a line, hex values, '#' starts a comment.
 *     status 0F        extension status, the value of the FC reply
 *     in 00 A5         input port 00 reads A5
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <time.h>
#include <unistd.h>

#define ERROR_INVALID_HANDLE 6
#define REPLY_MAX 64
#define QUEUE_MAX 8

struct board {
    const char *id;       /* the WinUSB GUID or the MPUSB vid_pid */
    const char *setting;  /* environment setting naming the settings file */
    unsigned char out[32];
    unsigned char in[32];
    int status;
    char replies[QUEUE_MAX][REPLY_MAX];
    int head, count;
    int lose;             /* commands still to go without a reply */
};

static struct board boards[] = {
    { "{F4A51050-0033-4c8d-9DED-730ABD2CDBB0}", "USBIO3_BOARD" },
    { "vid_0b2d&pid_0053", "USBIO3A_BOARD" },
};

static int last_error;

/* ---------------------------------------------------------------- kernel32, winmm */

int GetTickCount(void)
{
    struct timespec ts;
    clock_gettime(CLOCK_MONOTONIC, &ts);
    return (int)(unsigned int)(ts.tv_sec * 1000u + ts.tv_nsec / 1000000u);
}

void Sleep(int ms)
{
    usleep((useconds_t)ms * 1000u);
}

int GetLastError(void)
{
    return last_error;
}

/* There is no sound device: the stand-in plays nothing. */
int sndPlaySoundA(const char *name, int flags)
{
    (void)name;
    (void)flags;
    return 1;
}

/* ---------------------------------------------------------------- the board */

static struct board *find_board(const char *id)
{
    size_t i;
    for (i = 0; id && i < sizeof boards / sizeof boards[0]; i++)
        if (strcasecmp(boards[i].id, id) == 0)
            return &boards[i];
    return NULL;
}

/* Reads the board's settings file; 0 while it is missing (the board is unplugged). */
static int read_settings(struct board *b)
{
    const char *path = getenv(b->setting);
    FILE *f = path ? fopen(path, "r") : NULL;
    char line[256];
    unsigned int port, value;

    if (!f)
        return 0;
    memset(b->in, 0, sizeof b->in);
    b->status = 0;
    while (fgets(line, sizeof line, f)) {
        char *hash = strchr(line, '#');
        if (hash)
            *hash = '\0';
        if (sscanf(line, " status %x", &value) == 1)
            b->status = value & 0xFF;
        else if (sscanf(line, " in %x %x", &port, &value) == 2 && (port & 0xF) < 8 && port < 0x40)
            b->in[(port >> 4) * 8 + (port & 0xF)] = value & 0xFF;
    }
    fclose(f);
    return 1;
}

int board_present(const char *id)
{
    struct board *b = find_board(id);
    return b && read_settings(b);
}

/* Port pp (two hex digits) as an index 0-31 into the outputs or inputs, or -1. */
static int port_index(const char *p)
{
    unsigned int pt;
    if (sscanf(p, "%2x", &pt) != 1 || (pt & 0xF) > 7 || pt > 0x37)
        return -1;
    return (pt >> 4) * 8 + (pt & 0xF);
}

static int hex_at(const char *p, int digits)
{
    char buf[3] = { 0 };
    unsigned int v;
    memcpy(buf, p, digits);
    return sscanf(buf, "%x", &v) == 1 ? (int)v : -1;
}

/* Runs one command and returns its reply line, without the CR. */
static void run(struct board *b, const char *cmd, char *reply)
{
    size_t n = strlen(cmd);
    int i, pt, bit, g;

    if (cmd[0] == 'E' && cmd[1] == 'O' && n == 6 && (pt = port_index(cmd + 2)) >= 0) {
        b->out[pt] = (unsigned char)hex_at(cmd + 4, 2);
        strcpy(reply, cmd);
    } else if (cmd[0] == 'E' && (cmd[1] == 'O' || cmd[1] == 'I') && n == 4 && (pt = port_index(cmd + 2)) >= 0) {
        sprintf(reply, "%.2s=%02X", cmd, cmd[1] == 'O' ? b->out[pt] : b->in[pt]);
    } else if (cmd[0] == 'E' && (cmd[1] == 'N' || cmd[1] == 'F') && n == 5 && (pt = port_index(cmd + 2)) >= 0
               && (bit = hex_at(cmd + 4, 1)) >= 0 && bit < 8) {
        if (cmd[1] == 'N')
            b->out[pt] |= (unsigned char)(1 << bit);
        else
            b->out[pt] &= (unsigned char)~(1 << bit);
        strcpy(reply, cmd);
    } else if (strcmp(cmd, "EC") == 0) {
        memset(b->out, 0, sizeof b->out);
        strcpy(reply, cmd);
    } else if (strcmp(cmd, "FC") == 0) {
        sprintf(reply, "FC=%02X", b->status);
    } else if (strcmp(cmd, "V") == 0) {
        strcpy(reply, "Stand-in V1.00");
    } else if (cmd[0] == 'F' && cmd[1] == 'B' && n == 4 && (g = hex_at(cmd + 2, 1)) >= 0 && g < 4) {
        /* group digit at 3, the 8 output and 8 input bytes of the group from 6 */
        sprintf(reply, "FB%.2s=", cmd + 2);
        for (i = 0; i < 8; i++)
            sprintf(reply + strlen(reply), "%02X", b->out[g * 8 + i]);
        for (i = 0; i < 8; i++)
            sprintf(reply + strlen(reply), "%02X", b->in[g * 8 + i]);
    } else if (strcmp(cmd, "ET") == 0 || (cmd[0] == 'K' && cmd[1] && strchr("DFL", cmd[1]))) {
        strcpy(reply, cmd);
    } else {
        strcpy(reply, "??");
    }
}

/* A write: the command ends at the first CR; its reply waits to be read. 0 when unplugged. */
int board_command(const char *id, const unsigned char *data, int len)
{
    struct board *b = find_board(id);
    char cmd[REPLY_MAX], reply[REPLY_MAX];
    int n = 0;

    if (!b || !read_settings(b)) {
        last_error = ERROR_INVALID_HANDLE;
        return 0;
    }
    while (n < len && n < REPLY_MAX - 1 && data[n] != '\r')
        cmd[n] = (char)data[n], n++;
    cmd[n] = '\0';
    run(b, cmd, reply);
    fprintf(stderr, "board %s: %s -> %s\n", b->setting, cmd, b->lose > 0 ? "(no reply)" : reply);
    if (b->lose > 0) {
        b->lose--;
        return 1;
    }
    if (b->count == QUEUE_MAX) {
        b->head = (b->head + 1) % QUEUE_MAX;
        b->count--;
    }
    snprintf(b->replies[(b->head + b->count) % QUEUE_MAX], REPLY_MAX, "%s\r", reply);
    b->count++;
    return 1;
}

/* The board's next n commands get no reply. */
void board_lose_replies(const char *id, int n)
{
    struct board *b = find_board(id);
    if (b)
        b->lose = n;
}

/* A read: the oldest waiting reply, CR included, and its length; -1 when none waits. */
int board_reply(const char *id, unsigned char *data, int max)
{
    struct board *b = find_board(id);
    int n;

    if (!b || b->count == 0)
        return -1;
    n = (int)strlen(b->replies[b->head]);
    if (n > max)
        n = max;
    memcpy(data, b->replies[b->head], n);
    b->head = (b->head + 1) % QUEUE_MAX;
    b->count--;
    return n;
}

/* ---------------------------------------------------------------- mpusbapi_vb: handles 1 to 16 */

#define MP_WRITE 0
#define MP_READ 1
#define PIPES_MAX 16

static struct pipe {
    struct board *board;  /* NULL while closed */
    int dir;
} pipes[PIPES_MAX];

/* The board behind an open pipe of that direction; otherwise last error 6 and NULL. */
static struct board *pipe_board(int handle, int dir)
{
    if (handle < 1 || handle > PIPES_MAX || !pipes[handle - 1].board || pipes[handle - 1].dir != dir) {
        last_error = ERROR_INVALID_HANDLE;
        return NULL;
    }
    return pipes[handle - 1].board;
}

int MPUSBGetDeviceCount(const char *vid_pid)
{
    return board_present(vid_pid) ? 1 : 0;
}

/* A pipe of board instance 0 (one board for each vid_pid); -1 when it cannot be opened. */
int MPUSBOpen(int instance, const char *vid_pid, const char *ep, int dir, int reserved)
{
    int h;
    (void)ep;
    (void)reserved;
    if (instance != 0 || !board_present(vid_pid))
        return -1;
    for (h = 0; h < PIPES_MAX; h++)
        if (!pipes[h].board) {
            pipes[h].board = find_board(vid_pid);
            pipes[h].dir = dir;
            return h + 1;
        }
    return -1;
}

int MPUSBClose(int handle)
{
    if (handle < 1 || handle > PIPES_MAX || !pipes[handle - 1].board) {
        last_error = ERROR_INVALID_HANDLE;
        return 0;
    }
    pipes[handle - 1].board = NULL;
    return 1;
}

int MPUSBWrite(int handle, const unsigned char *data, int len, int *written, int ms)
{
    struct board *b = pipe_board(handle, MP_WRITE);
    (void)ms;
    *written = 0;
    if (!b || !board_command(b->id, data, len))
        return 0;
    *written = len;
    return 1;
}

int MPUSBRead(int handle, unsigned char *data, int len, int *received, int ms)
{
    struct board *b = pipe_board(handle, MP_READ);
    int n = b ? board_reply(b->id, data, len) : -1;
    (void)ms;
    *received = n < 0 ? 0 : n;
    return n >= 0;
}
