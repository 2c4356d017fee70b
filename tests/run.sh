#!/usr/bin/env bash
# Builds DorreRia and its tests, starts the stand-ins, and runs the tests under Xvfb with Mono.
set -u
root=$(cd "$(dirname "$0")/.." && pwd)
export STANDIN_DIR=${STANDIN_DIR:-$(mktemp -d /tmp/dorreria-tests-XXXXXX)} NETSUITE_PORT=${NETSUITE_PORT:-8091}
export LANG=en_US.UTF-8 NETSUITE_URL=http://127.0.0.1:$NETSUITE_PORT/services/NetSuitePort_2025_2
dotnet build "$root/tests/DorreRia.Tests.vbproj" -nologo -v q || exit 1
"$root/stubs/start-standins.sh" || exit 1
trap '"$root/stubs/stop-standins.sh"' EXIT
runner=$(dotnet nuget locals global-packages -l | sed "s/^global-packages: //")xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
# A home of its own, so Mono's file dialogs start with no remembered folder.
mkdir -p "$STANDIN_DIR/home"
cd "$root/tests/bin/Debug/net48" && HOME=$STANDIN_DIR/home timeout 1500 xvfb-run -a -s "-screen 0 1024x768x24" mono "$runner" DorreRia.Tests.dll -noshadow -parallel none "$@" | tee "$STANDIN_DIR/tests.log"
status=${PIPESTATUS[0]}
awk '/Total: /{gsub(",","");for(i=1;i<=NF;i++){if($i=="Total:")t=$(i+1);if($i=="Failed:")f=$(i+1);if($i=="Errors:")e=$(i+1)}} END{if(t!="")print t-f-e " passed, " f+e " failed"}' "$STANDIN_DIR/tests.log"
exit $status
