#!/usr/bin/env bash
# Builds the program and its tests and runs the tests under Mono on a virtual screen.
set -e
cd "$(dirname "$0")"
source ./env.sh
dotnet build tests/frmDreiecke.Tests.vbproj -nologo -v q
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: *//')
log=tests/bin/xunit.log
status=0
timeout 1200 xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  tests/bin/Debug/net48/frmDreiecke.Tests.dll -parallel none -noshadow > "$log" 2>&1 || status=$?
cat "$log"
awk '/Total:/ { gsub(",", ""); print $3 - $5 - $7 - $9 " passed, " $5 + $7 " failed" }' "$log"
exit $status
