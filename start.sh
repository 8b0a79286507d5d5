#!/usr/bin/env bash
# Starts the program the way its users run it: builds it if needed, starts the web-service
# stand-in on 127.0.0.1, points the device's config file at it through the app's own proxy
# setting, then runs AldaDor.exe under Mono (on $DISPLAY, or under Xvfb where there is none).
# Settings: REUSABLES_PORT (stand-in port, 8765), ALDADOR_OEM and the other device settings of
# the README, ALDADOR_SCAN_FEED (scan feed file).
set -euo pipefail
cd "$(dirname "$0")"
root=$(pwd)
port=${REUSABLES_PORT:-8765}
app=AldaDor/src/bin/Debug
svc=stubs/ReusablesService/bin/Debug
dotnet build AldaDor/src/AldaDor.vbproj -nologo -v q >/dev/null
dotnet build stubs/ReusablesService/ReusablesService.vbproj -nologo -v q >/dev/null

REUSABLES_PORT=$port mono "$svc/ReusablesService.exe" &
svc_pid=$!
trap 'kill $svc_pid 2>/dev/null' EXIT
for _ in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/$port) 2>/dev/null && break; sleep 0.2; done

# The device folder of each family, as frmLogin_Load names it; files keep their backslashes.
oem=${ALDADOR_OEM:-HONEYWELL}
export ALDADOR_OEM=$oem
export ALDADOR_SCAN_FEED=${ALDADOR_SCAN_FEED:-$root/$app/scanfeed.txt}
case "${oem^^}" in
  HONEYWELL|HHP) dir=ipsm ;;
  "MICROSOFT DEVICEEMULATOR") dir=Temp ;;
  "SYMBOL MC9090G"|"MOTOROLA MC9190G"|"MOTOROLA MC95"|"MOTOROLA MC92N0G") dir=Application ;;
  *) dir="Flash File Store" ;;
esac
cd "$app"
touch scanfeed.txt
# The program checks the config file under its literal name, backslash included, but reads it
# through a URI, where the backslash separates a folder: the literal name links to the file.
mkdir -p "$dir"
# View File (frmCompliance) shell-executes "$dir\WAVEReusables_compliance_log.txt". Mono 6.8 runs that
# name with the backslash turned into a slash and never falls back to xdg-open, so the slash name is
# a launcher that shows the log in a text viewer.
cat > "$dir/WAVEReusables_compliance_log.txt" <<'SH'
#!/bin/sh
exec xmessage -title "Compliance log" -file "${0%/*}\WAVEReusables_compliance_log.txt"
SH
chmod +x "$dir/WAVEReusables_compliance_log.txt"
cfg="$dir/WAVEReusables_appconfig.xml"
ln -sfn "$(pwd)/$cfg" "$dir\\WAVEReusables_appconfig.xml"
url="http://127.0.0.1:$port"
if [ -f "$cfg" ]; then
  sed -i -e "s|Name=\"UseProxy\" Value=\"[^\"]*\"|Name=\"UseProxy\" Value=\"True\"|" \
         -e "s|Name=\"ProxyURL\" Value=\"[^\"]*\"|Name=\"ProxyURL\" Value=\"$url\"|" "$cfg"
else
  cat > "$cfg" <<XML
<Configuration><Section Name="Database"><Key Name="Username" Value="" /><Key Name="Password" Value="" /><Key Name="AccessID" Value="" /><Key Name="UseProxy" Value="True" /><Key Name="ProxyURL" Value="$url" /><Key Name="BeepVolume" Value="3" /><Key Name="BeepFrequency" Value="1500" /><Key Name="BeepDuration" Value="500" /></Section></Configuration>
XML
fi
[ -f WAVEReusables_help.htm ] && cp WAVEReusables_help.htm "$dir\WAVEReusables_help.htm"
if [ -n "${DISPLAY:-}" ]; then mono AldaDor.exe; else xvfb-run -a mono AldaDor.exe; fi
