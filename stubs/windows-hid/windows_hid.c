/*
 * Stand-in for the Windows HID layer (setupapi.dll, hid.dll, kernel32.dll) and for the USB relay
 * boards behind it, so that NorsaDex's DeviceManager and Device run under Mono, where neither
 * exists. NorsaDex.dll.config maps those DLL names to this library.
 *
 * The boards are named by the environment variable NORSADEX_HID_BOARDS, read anew at each
 * SetupDiGetClassDevs: "address:product name:serial number" for each board, separated by ";",
 * e.g. "1:USB-REL4:SN1001;3:USB-REL4:SN1003". A board keeps the relay bytes and the watchdog
 * setting written to it (output reports, laid out as Device.vb describes) and reports them back
 * in its input reports; a hardware reset clears its relays.
 */
#include <errno.h>
#include <pthread.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <time.h>

#define MAX_BOARDS 32
#define REPORT_LENGTH 14
#define ERROR_FILE_NOT_FOUND 2
#define ERROR_INVALID_HANDLE 6
#define ERROR_INSUFFICIENT_BUFFER 122
#define ERROR_NO_MORE_ITEMS 259
#define INVALID_HANDLE_VALUE ((intptr_t)-1)

typedef struct {
    char serial[64], product[64], path[200];
    int present, address, watchdog, timeout, triggered, reset;
    unsigned char relays[8], channels[8];
    time_t last_write;
} board;

/* SP_DEVICE_INTERFACE_DATA */
typedef struct {
    uint32_t cbSize;
    unsigned char guid[16];
    uint32_t flags;
    uintptr_t reserved; /* here: the board's slot + 1 */
} interface_data;

/* {4D1E55B2-F16F-11CF-88CB-001111000030}, the HID device interface class, as Guid lays it out */
static const unsigned char hid_guid[16] = {0xB2, 0x55, 0x1E, 0x4D, 0x6F, 0xF1, 0xCF, 0x11,
                                           0x88, 0xCB, 0x00, 0x11, 0x11, 0x00, 0x00, 0x30};
static board boards[MAX_BOARDS];
static pthread_mutex_t lock = PTHREAD_MUTEX_INITIALIZER;

/* Marks the boards that the setting names as present, keeping the state of those seen before. */
static void read_setting(void) {
    char setting[4096], product[64], serial[64];
    const char *value = getenv("NORSADEX_HID_BOARDS");
    int address;
    for (int i = 0; i < MAX_BOARDS; i++)
        boards[i].present = 0;
    snprintf(setting, sizeof setting, "%s", value ? value : "");
    for (char *save, *entry = strtok_r(setting, ";", &save); entry; entry = strtok_r(NULL, ";", &save)) {
        if (sscanf(entry, "%d:%63[^:]:%63s", &address, product, serial) != 3)
            continue;
        int slot = -1;
        for (int i = 0; i < MAX_BOARDS && slot < 0; i++)
            if (boards[i].path[0] && strcmp(boards[i].serial, serial) == 0)
                slot = i;
        for (int i = 0; i < MAX_BOARDS && slot < 0; i++)
            if (!boards[i].path[0])
                slot = i;
        if (slot < 0)
            break;
        board *b = &boards[slot];
        if (!b->path[0]) {
            snprintf(b->serial, sizeof b->serial, "%s", serial);
            snprintf(b->path, sizeof b->path, "\\\\?\\hid#vid_1209&pid_d2a1#%s#{4d1e55b2-f16f-11cf-88cb-001111000030}", serial);
            b->last_write = time(NULL);
        }
        snprintf(b->product, sizeof b->product, "%s", product);
        b->address = address;
        b->present = 1;
    }
}

static board *by_handle(intptr_t handle) {
    if (handle < 1 || handle > MAX_BOARDS || !boards[handle - 1].present) {
        errno = ERROR_INVALID_HANDLE;
        return NULL;
    }
    return &boards[handle - 1];
}

/* The index-th present board's slot, or -1. */
static int nth_present(int index) {
    for (int i = 0; i < MAX_BOARDS; i++)
        if (boards[i].present && index-- == 0)
            return i;
    return -1;
}

void *SetupDiGetClassDevs(const unsigned char *guid, void *enumerator, void *parent, int flags) {
    pthread_mutex_lock(&lock);
    read_setting();
    pthread_mutex_unlock(&lock);
    return (void *)1;
}

int SetupDiDestroyDeviceInfoList(void *set) { return 1; }

int SetupDiEnumDeviceInterfaces(void *set, void *info, const unsigned char *guid, int index, interface_data *data) {
    pthread_mutex_lock(&lock);
    int slot = memcmp(guid, hid_guid, 16) == 0 ? nth_present(index) : -1;
    pthread_mutex_unlock(&lock);
    if (slot < 0) {
        errno = ERROR_NO_MORE_ITEMS;
        return 0;
    }
    memcpy(data->guid, hid_guid, 16);
    data->flags = 1;
    data->reserved = (uintptr_t)slot + 1;
    return 1;
}

/* The detail is a 4-byte cbSize followed by the path as one-byte characters (Mono's CharSet.Auto). */
int SetupDiGetDeviceInterfaceDetail(void *set, interface_data *data, char *detail, int size, int *required, void *info) {
    const char *path = boards[data->reserved - 1].path;
    int needed = 4 + (int)strlen(path) + 1;
    *required = needed;
    if (!detail || size < needed) {
        errno = ERROR_INSUFFICIENT_BUFFER;
        return 0;
    }
    strcpy(detail + 4, path);
    return 1;
}

intptr_t CreateFile(const char *name, int access, int share, void *security, int disposition, int flags, void *template_file) {
    pthread_mutex_lock(&lock);
    for (int i = 0; i < MAX_BOARDS; i++)
        if (boards[i].present && strcmp(boards[i].path, name) == 0) {
            pthread_mutex_unlock(&lock);
            return i + 1;
        }
    pthread_mutex_unlock(&lock);
    errno = ERROR_FILE_NOT_FOUND;
    return INVALID_HANDLE_VALUE;
}

int CloseHandle(intptr_t handle) { return handle != 0 && handle != INVALID_HANDLE_VALUE; }

/* Writes the text as UTF-16 with its terminating zero, as Windows does. */
static int copy_string(intptr_t handle, int serial, unsigned char *buffer, int length) {
    pthread_mutex_lock(&lock);
    board *b = by_handle(handle);
    const char *text = b ? (serial ? b->serial : b->product) : NULL;
    int ok = text && length >= 2 * ((int)strlen(text) + 1);
    if (ok)
        for (size_t i = 0; i <= strlen(text); i++) {
            buffer[2 * i] = (unsigned char)text[i];
            buffer[2 * i + 1] = 0;
        }
    else if (text)
        errno = ERROR_INSUFFICIENT_BUFFER;
    pthread_mutex_unlock(&lock);
    return ok;
}

int HidD_GetProductString(intptr_t handle, unsigned char *buffer, int length) { return copy_string(handle, 0, buffer, length); }

int HidD_GetSerialNumberString(intptr_t handle, unsigned char *buffer, int length) { return copy_string(handle, 1, buffer, length); }

/* A watchdog not written to for its timeout (seconds) switches off the relays of its channels. */
int HidD_GetInputReport(intptr_t handle, unsigned char *report, int length) {
    pthread_mutex_lock(&lock);
    board *b = by_handle(handle);
    if (b && length >= REPORT_LENGTH) {
        if (b->watchdog && !b->triggered && time(NULL) - b->last_write >= b->timeout) {
            b->triggered = 1;
            for (int i = 0; i < 8; i++)
                b->relays[i] &= (unsigned char)~b->channels[i];
        }
        memset(report, 0, (size_t)length);
        memcpy(report + 1, b->relays, 8);
        report[9] = (unsigned char)b->address;
        report[10] = (unsigned char)b->reset;
        report[11] = (unsigned char)b->watchdog;
        report[12] = (unsigned char)b->triggered;
    }
    pthread_mutex_unlock(&lock);
    return b && length >= REPORT_LENGTH;
}

int HidD_SetOutputReport(intptr_t handle, const unsigned char *report, int length) {
    pthread_mutex_lock(&lock);
    board *b = by_handle(handle);
    if (b && length >= REPORT_LENGTH) {
        b->last_write = time(NULL);
        b->reset = report[1] == 2;
        if (report[1] == 1) {
            memcpy(b->relays, report + 2, 8);
        } else if (report[1] == 2) {
            memset(b->relays, 0, 8);
            b->watchdog = b->triggered = 0;
        } else if (report[1] == 0 && !report[10]) {
            b->watchdog = report[11];
            b->triggered = 0;
            if (report[13]) {
                b->timeout = report[12];
                memcpy(b->channels, report + 2, 8);
            }
        }
    }
    pthread_mutex_unlock(&lock);
    return b && length >= REPORT_LENGTH;
}
