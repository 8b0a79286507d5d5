/*
 * Stand-in for itc50.dll, the Intermec handheld system library, with the call the program makes:
 * ITCGetSerialNumber (frmLogin.GetSerialNumber on Intermec devices). Built as libitc50.so, the
 * name Mono loads for "itc50.dll".
 *
 * Setting (environment variable): ALDADOR_SERIAL, the serial number; default the first 11
 * characters of /etc/machine-id.
 */
#include "device_settings.h"

#define ITC_SUCCESS           0
#define ITC_BUFFER_TOO_SMALL  (-1)

/* Copies the serial number and its terminating NUL into buffer (size bytes); negative when it does not fit. */
int ITCGetSerialNumber(char *buffer, int size)
{
	char serial[256];
	serial_number(serial, sizeof serial);
	if (buffer == NULL || size <= 0 || strlen(serial) + 1 > (size_t)size)
		return ITC_BUFFER_TOO_SMALL;
	memcpy(buffer, serial, strlen(serial) + 1);
	return ITC_SUCCESS;
}
