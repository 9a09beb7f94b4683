#!/usr/bin/env bash
# Builds Virtual Desk, starts the SQL Server stand-in when none answers on port 1433, and starts the
# program on the display ($DISPLAY).
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build src/VirtualDesk.vbproj -nologo -v q
if ! (echo > /dev/tcp/127.0.0.1/1433) 2> /dev/null; then
  stubs/SqlServer/start-server.sh src/bin/Debug/net48/VirtualDesk.exe.config > /dev/null
fi
exec mono src/bin/Debug/net48/VirtualDesk.exe
