#!/usr/bin/env bash
# Builds Virtual Desk, its stand-ins and its tests, runs every test under Mono, and ends with
# "N passed, N failed". Needs a display (run it under xvfb-run where there is none).
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build tests/VirtualDesk.Tests.vbproj -nologo -v q
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
set +e
mono "$runner" tests/bin/Debug/net48/VirtualDesk.Tests.dll -noshadow | tee /tmp/virtualdesk-tests.log
status=${PIPESTATUS[0]}
set -e
awk -F'[:,] *' '/Total:/ { print $2 - $4 - $6 - $8 " passed, " $4 + $6 " failed" }' /tmp/virtualdesk-tests.log | tail -n 1
exit "$status"
