/*
 * Stand-in for coredll.dll, the Windows CE core library, with the four calls the program makes:
 * SystemParametersInfo (frmLogin: manufacturer and platform name), KernelIoControl with
 * IOCTL_HAL_GET_DEVICEID (frmLogin.GetDeviceID) and FindWindow / EnableWindow
 * (Helper.EnableTaskBar, the task-bar lock). Built as libcoredll.so and libCoreDll.so, the names
 * Mono loads for "coredll.dll" and "CoreDll.dll".
 *
 * Settings (environment variables):
 *   ALDADOR_OEM       manufacturer (SPI_OEMINFO), default "HONEYWELL"
 *   ALDADOR_MODEL     platform name (SPI_GETPLATFORMNAME), default "PocketPC"
 *   ALDADOR_DEVICEID  device ID as "<preset ID hex>-<platform ID hex>", e.g. "0A1F-03"; default
 *                     the first 8 bytes of /etc/machine-id, a dash, the next 8 bytes
 *
 * Failures set the Win32 error code in errno, which Mono hands to Marshal.GetLastWin32Error for
 * calls declared with SetLastError.
 */
#include <errno.h>
#include <stdint.h>
#include "device_settings.h"

#define SPI_OEMINFO                258
#define SPI_GETPLATFORMNAME        260

#define ERROR_INVALID_PARAMETER    87
#define ERROR_NOT_SUPPORTED        50
#define ERROR_INSUFFICIENT_BUFFER  122
#define ERROR_INVALID_WINDOW_HANDLE 1400

#define IOCTL_HAL_GET_DEVICEID     0x01010054u

#define DEVICE_ID_HEADER           20   /* dwSize and two offset/size pairs, 4 bytes each */
#define DEVICE_ID_MAX              256

/* The shell task bar: the one window this stand-in has. */
#define TASKBAR_CLASS              "HHTaskBar"
#define TASKBAR_HWND               ((void *)(intptr_t)1)

static int taskbar_enabled = 1;

int SystemParametersInfo(unsigned int action, unsigned int size, char *text, unsigned int winini)
{
	const char *value;
	size_t length;
	(void)winini;
	switch (action) {
	case SPI_OEMINFO:
		value = setting("ALDADOR_OEM", "HONEYWELL");
		break;
	case SPI_GETPLATFORMNAME:
		value = setting("ALDADOR_MODEL", "PocketPC");
		break;
	default:
		errno = ERROR_NOT_SUPPORTED;
		return 0;
	}
	length = strlen(value);
	if (text == NULL || length + 1 > size) {
		errno = ERROR_INSUFFICIENT_BUFFER;
		return 0;
	}
	memcpy(text, value, length + 1);
	return 1;
}

static int hex_value(char c)
{
	if (c >= '0' && c <= '9')
		return c - '0';
	c = (char)toupper((unsigned char)c);
	if (c >= 'A' && c <= 'F')
		return c - 'A' + 10;
	return -1;
}

/* Decodes pairs of hex digits from text up to stop into bytes; -1 when they are not such pairs. */
static int hex_bytes(const char *text, const char *stop, unsigned char *bytes, int max)
{
	int n = 0;
	if ((stop - text) % 2 != 0)
		return -1;
	for (; text < stop; text += 2) {
		int high = hex_value(text[0]), low = hex_value(text[1]);
		if (high < 0 || low < 0 || n == max)
			return -1;
		bytes[n++] = (unsigned char)(high * 16 + low);
	}
	return n;
}

/* The preset and platform ID bytes from ALDADOR_DEVICEID or the machine id; 0 when the setting is malformed. */
static int device_id(unsigned char *preset, int *preset_size, unsigned char *platform, int *platform_size)
{
	char id[DEVICE_ID_MAX];
	const char *value = setting("ALDADOR_DEVICEID", NULL);
	const char *dash;
	if (value == NULL) {
		if (!machine_id(id, sizeof id) || strlen(id) < 32) {
			if (gethostname(id, 32) != 0)
				id[0] = '\0';
			id[32] = '\0';
			*preset_size = 0;
			*platform_size = (int)strlen(id);
			memcpy(platform, id, (size_t)*platform_size);
			return 1;
		}
		*preset_size = hex_bytes(id, id + 16, preset, DEVICE_ID_MAX);
		*platform_size = hex_bytes(id + 16, id + 32, platform, DEVICE_ID_MAX);
		return 1;
	}
	dash = strchr(value, '-');
	if (dash == NULL)
		return 0;
	*preset_size = hex_bytes(value, dash, preset, DEVICE_ID_MAX);
	*platform_size = hex_bytes(dash + 1, value + strlen(value), platform, DEVICE_ID_MAX);
	return *preset_size >= 0 && *platform_size >= 0;
}

static void put_int(unsigned char *to, uint32_t value)
{
	to[0] = (unsigned char)value;
	to[1] = (unsigned char)(value >> 8);
	to[2] = (unsigned char)(value >> 16);
	to[3] = (unsigned char)(value >> 24);
}

/*
 * IOCTL_HAL_GET_DEVICEID fills out with the DEVICE_ID block: its size, the preset ID's offset
 * and size, the platform ID's offset and size (4 bytes each, little-endian), then the preset ID
 * and platform ID bytes. When out is too small, the size it needs goes into its first 4 bytes
 * (when it has them) and the call fails with ERROR_INSUFFICIENT_BUFFER.
 */
int KernelIoControl(unsigned int code, void *in, unsigned int in_size, unsigned char *out,
                    unsigned int out_size, unsigned int *returned)
{
	unsigned char preset[DEVICE_ID_MAX], platform[DEVICE_ID_MAX];
	int preset_size, platform_size;
	uint32_t needed;
	(void)in;
	(void)in_size;
	if (code != IOCTL_HAL_GET_DEVICEID) {
		errno = ERROR_NOT_SUPPORTED;
		return 0;
	}
	if (!device_id(preset, &preset_size, platform, &platform_size)) {
		fprintf(stderr, "coredll stand-in: ALDADOR_DEVICEID must be <hex>-<hex> (pairs of hex digits), e.g. 0A1F-03\n");
		errno = ERROR_INVALID_PARAMETER;
		return 0;
	}
	needed = DEVICE_ID_HEADER + (uint32_t)preset_size + (uint32_t)platform_size;
	if (returned != NULL)
		*returned = 0;
	if (out == NULL || out_size < needed) {
		if (out != NULL && out_size >= 4)
			put_int(out, needed);
		errno = ERROR_INSUFFICIENT_BUFFER;
		return 0;
	}
	put_int(out, needed);
	put_int(out + 4, DEVICE_ID_HEADER);
	put_int(out + 8, (uint32_t)preset_size);
	put_int(out + 12, DEVICE_ID_HEADER + (uint32_t)preset_size);
	put_int(out + 16, (uint32_t)platform_size);
	memcpy(out + DEVICE_ID_HEADER, preset, (size_t)preset_size);
	memcpy(out + DEVICE_ID_HEADER + preset_size, platform, (size_t)platform_size);
	if (returned != NULL)
		*returned = needed;
	return 1;
}

/* The task bar is found by its class; its title is empty. Any other window: 0. */
void *FindWindow(const char *class_name, const char *window_name)
{
	if (class_name != NULL && strcmp(class_name, TASKBAR_CLASS) != 0)
		return NULL;
	if (window_name != NULL && *window_name != '\0')
		return NULL;
	return TASKBAR_HWND;
}

/*
 * Enables or disables the task bar (each change prints "TASKBAR ENABLED" or "TASKBAR DISABLED").
 * Returns nonzero when the window was disabled before.
 */
int EnableWindow(void *window, int enable)
{
	int was_disabled = !taskbar_enabled;
	if (window != TASKBAR_HWND) {
		errno = ERROR_INVALID_WINDOW_HANDLE;
		return 0;
	}
	if ((enable != 0) != taskbar_enabled) {
		taskbar_enabled = enable != 0;
		printf("TASKBAR %s\n", taskbar_enabled ? "ENABLED" : "DISABLED");
		fflush(stdout);
	}
	return was_disabled;
}
