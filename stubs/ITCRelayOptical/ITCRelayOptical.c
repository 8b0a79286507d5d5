/*
 * Stand-in for ITCRelayOptical.dll, the driver of the USB opto-relay board
 * (16 relays, 16 optical sensors) that Intermec.Device.IO.RelayOptical calls
 * through DllImport. Built as libITCRelayOptical.so, the name Mono loads for
 * "ITCRelayOptical.dll".
 *
 * Relays: the mask last sent with ITCSetRelays, read back with ITCGetRelays.
 * Sensors: the 16-bit mask held as text (decimal, or hex with 0x) in the file
 * named by the environment variable ITC_OPTO_INPUT; no variable or no file
 * means no sensor blocked. ITCGetAllOpto reads it on each call and reports in
 * the changed mask the sensors that differ from the previous call.
 */
#include <stdio.h>
#include <stdlib.h>

#define ITC_SUCCESS        0
#define OPTO_NOT_OPEN      0xC1910025u   /* error severity: driver not opened */

static int opened = 0;
static unsigned short relays = 0;
static unsigned short sensors = 0;
static void *windowHandle = 0;

/* Reads the sensor mask from the input file; keeps the last one when unreadable. */
static unsigned short read_sensors(void)
{
	const char *path = getenv("ITC_OPTO_INPUT");
	char text[64];
	FILE *f;
	if (path == NULL || *path == '\0')
		return 0;
	f = fopen(path, "r");
	if (f == NULL)
		return 0;
	if (fgets(text, sizeof text, f) == NULL) {
		fclose(f);
		return sensors;
	}
	fclose(f);
	return (unsigned short)strtoul(text, NULL, 0);
}

unsigned int ITCOptoOpen(unsigned int iRefreshTime)
{
	(void)iRefreshTime;
	relays = 0;
	sensors = read_sensors();
	opened = 1;
	return ITC_SUCCESS;
}

unsigned int ITCOptoClose(void)
{
	if (!opened)
		return OPTO_NOT_OPEN;
	opened = 0;
	return ITC_SUCCESS;
}

unsigned int ITCSetRelays(unsigned short iBitMask)
{
	if (!opened)
		return OPTO_NOT_OPEN;
	relays = iBitMask;
	return ITC_SUCCESS;
}

unsigned int ITCGetRelays(unsigned short *iBitMask)
{
	if (!opened)
		return OPTO_NOT_OPEN;
	*iBitMask = relays;
	return ITC_SUCCESS;
}

unsigned int ITCGetAllOpto(unsigned short *iBitMask, unsigned short *iChangedMask)
{
	unsigned short now;
	if (!opened)
		return OPTO_NOT_OPEN;
	now = read_sensors();
	*iChangedMask = (unsigned short)(now ^ sensors);
	*iBitMask = now;
	sensors = now;
	return ITC_SUCCESS;
}

void SetWindowHandle(void *pthWnd)
{
	windowHandle = pthWnd;
}
