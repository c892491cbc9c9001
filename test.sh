#!/usr/bin/env bash
# Installs what a fresh machine lacks, builds landeFen and its tests, starts the version service's
# stand-in (one instance that knows no newer version, one that knows 2.0.0.0) and runs the tests
# under Xvfb.
set -euo pipefail
source "$(dirname "$0")/scripts/setup.sh" stubs/VersionService/VersionService.vbproj tests/landeFen.Tests.vbproj
service=$root/stubs/VersionService/bin/Debug/net48/VersionService.exe
mono "$service" 1.0.0.0 8731 & up_to_date=$!
mono "$service" 2.0.0.0 8732 & newer=$!
trap 'kill $up_to_date $newer' EXIT
for port in 8731 8732; do
  for try in $(seq 100); do (: > /dev/tcp/127.0.0.1/$port) 2>/dev/null && break; sleep 0.1; done
done
export http_proxy=http://127.0.0.1:8731
runner=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
xvfb-run -a -s "-screen 0 480x640x24" mono "$runner" "$root/tests/bin/Debug/net48/landeFen.Tests.dll" -noshadow "$@"
