#!/usr/bin/env bash
# Builds Virtual Desk, its stand-ins and its tests, starts the SQL Server stand-in on fresh folders
# (those tests/App.config names), runs every test under Mono, stops the server, and ends with
# "N passed, N failed". Needs a display (run it under xvfb-run where there is none).
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
if (echo > /dev/tcp/127.0.0.1/1433) 2> /dev/null; then
  echo "Port 1433 is in use: stop the SQL Server stand-in that runs there first." >&2
  exit 1
fi
dotnet build tests/VirtualDesk.Tests.vbproj -nologo -v q -clp:ErrorsOnly
config=tests/App.config
setting() { sed -n "s|.*key=\"$1\" value=\"\([^\"]*\)\".*|\1|p" "$config"; }
rm -rf "$(setting SQLServerDataDirectory)" "$(setting SQLServerBackupDirectory)"
server=$(stubs/SqlServer/start-server.sh "$config")
trap 'kill "$server"' EXIT
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
set +e
timeout 300 mono "$runner" tests/bin/Debug/net48/VirtualDesk.Tests.dll -noshadow | tee /tmp/virtualdesk-tests.log
status=${PIPESTATUS[0]}
set -e
awk -F'[:,] *' '/Total:/ { print $2 - $4 - $6 - $8 " passed, " $4 + $6 " failed" }' /tmp/virtualdesk-tests.log | tail -n 1
exit "$status"
