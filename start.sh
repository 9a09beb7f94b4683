#!/usr/bin/env bash
# Builds Virtual Desk and starts it on the display ($DISPLAY).
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build src/VirtualDesk.vbproj -nologo -v q
config=src/bin/Debug/net48/VirtualDesk.exe.config
setting() { sed -n "s|.*key=\"$1\" value=\"\([^\"]*\)\".*|\1|p" "$config"; }
mkdir -p "$(setting SQLServerDataDirectory)" "$(setting SQLServerBackupDirectory)"
exec mono src/bin/Debug/net48/VirtualDesk.exe
