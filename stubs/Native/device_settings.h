/*
 * Shared by the native stand-ins (coredll.c, itc50.c): the ALDADOR_* settings that give this
 * machine its handheld identity. Stands in for no library of its own.
 */
#ifndef DEVICE_SETTINGS_H
#define DEVICE_SETTINGS_H

#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <ctype.h>
#include <unistd.h>

/* The environment variable's value, or the fallback when it is unset or empty. */
static inline const char *setting(const char *name, const char *fallback)
{
	const char *value = getenv(name);
	return (value != NULL && *value != '\0') ? value : fallback;
}

/* This machine's id (/etc/machine-id, 32 hex digits) into id; 0 when it cannot be read. */
static inline int machine_id(char *id, size_t size)
{
	FILE *f = fopen("/etc/machine-id", "r");
	size_t n = 0;
	int c;
	if (f == NULL)
		return 0;
	while (n + 1 < size && (c = fgetc(f)) != EOF && isxdigit(c))
		id[n++] = (char)toupper(c);
	fclose(f);
	id[n] = '\0';
	return n > 0;
}

/*
 * The device serial number: ALDADOR_SERIAL, else the first 11 characters of the machine id,
 * else the host name up to its first dot in upper case (the managed stand-ins use the same rule).
 */
static inline void serial_number(char *serial, size_t size)
{
	char id[64];
	const char *value = setting("ALDADOR_SERIAL", NULL);
	size_t i;
	if (size == 0)
		return;
	if (value != NULL) {
		snprintf(serial, size, "%s", value);
	} else if (machine_id(id, sizeof id) && strlen(id) >= 11) {
		snprintf(serial, size, "%.11s", id);
	} else {
		if (gethostname(serial, size) != 0)
			serial[0] = '\0';
		serial[size - 1] = '\0';
		serial[strcspn(serial, ".")] = '\0';
		for (i = 0; serial[i] != '\0'; i++)
			serial[i] = (char)toupper((unsigned char)serial[i]);
	}
}

#endif
