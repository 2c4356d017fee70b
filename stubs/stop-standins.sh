#!/usr/bin/env bash
# Stops the stand-ins that stubs/start-standins.sh started.
dir=${STANDIN_DIR:-/tmp/dorreria-standins}
for pid in "$dir"/*.pid; do
  [ -f "$pid" ] && kill "$(cat "$pid")" 2>/dev/null; rm -f "$pid"
done
true
