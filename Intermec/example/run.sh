#!/bin/sh
# Runs the RelayOptical example under Mono (through xvfb-run when there is no X display).
# Build first: dotnet build Intermec/example/RelayOpticalExample.csproj
# Arguments: [refresh time] [seconds to wait for sensor changes]
# The sensors are the mask in the file $ITC_OPTO_INPUT (default: opto-input.txt in the output folder).
set -e
out="$(cd "$(dirname "$0")" && pwd)/bin/Debug/net48"
cd "$out"

# RelayOptical checks "\windows\ITCRelayOptical.dll" and "\windows\windrvr6.dll". Under Mono on Linux
# (no MONO_IOMAP) each is one file name, backslashes included, in the working folder: lay them here.
cp libITCRelayOptical.so '\windows\ITCRelayOptical.dll'
echo "stand-in for windrvr6.dll, the board's USB driver: only its presence is checked" > '\windows\windrvr6.dll'

export ITC_OPTO_INPUT="${ITC_OPTO_INPUT:-$out/opto-input.txt}"
[ -f "$ITC_OPTO_INPUT" ] || echo 0 > "$ITC_OPTO_INPUT"
echo "Sensor input: $ITC_OPTO_INPUT"

if [ -n "$DISPLAY" ]; then
	exec mono RelayOpticalExample.exe "$@"
else
	exec xvfb-run -a mono RelayOpticalExample.exe "$@"
fi
