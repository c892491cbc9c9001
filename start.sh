#!/usr/bin/env bash
# Builds landeFen where needed and starts it with mono, under xvfb-run where there is no display.
set -euo pipefail
source "$(dirname "$0")/scripts/setup.sh"
exe=$root/src/bin/Debug/net48/landeFen.exe
if [ -n "${DISPLAY:-}" ]; then
  exec mono "$exe"
fi
exec xvfb-run -a -s "-screen 0 480x640x24" mono "$exe"
