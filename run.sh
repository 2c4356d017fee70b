#!/usr/bin/env bash
# Builds DorreRia, starts its stand-ins (stubs/start-standins.sh), points the NetSuite proxy's URL
# setting at the NetSuite stand-in and starts the program with Mono (under Xvfb when there is no display).
set -e
root=$(cd "$(dirname "$0")" && pwd)
export NETSUITE_PORT=${NETSUITE_PORT:-8091}
# The program is written for the US culture (TimedEvents.txt's "6:00:00 AM" times); Mono takes it from LANG.
export LANG=en_US.UTF-8
dotnet build "$root/src/DorreRia.vbproj" -nologo -v q
"$root/stubs/start-standins.sh"
out=$root/src/bin/Debug/net48
sed -i "s#<value>https\?://[^<]*/services/NetSuitePort_2025_2</value>#<value>http://127.0.0.1:$NETSUITE_PORT/services/NetSuitePort_2025_2</value>#" "$out/DorreRia.exe.config"
cd "$out"
if [ -n "${DISPLAY:-}" ]; then exec mono DorreRia.exe; else exec xvfb-run -a -s "-screen 0 1024x768x24" mono DorreRia.exe; fi
