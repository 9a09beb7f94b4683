#!/usr/bin/env bash
# Builds and starts the SQL Server stand-in in the background on port 1433, on the data and backup
# folders that the given config file names, waits until it answers, and prints its process id.
# Its login is the config file's DatabaseUser with the password Desk#2026.
# Usage: start-server.sh CONFIG_FILE
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
config=$1
setting() { sed -n "s|.*key=\"$1\" value=\"\([^\"]*\)\".*|\1|p" "$config"; }
dotnet build "$here/SqlServer.vbproj" -nologo -v q -clp:ErrorsOnly >&2
mono "$here/bin/Debug/net48/SqlServer.exe" --port 1433 --login "$(setting DatabaseUser)" --password 'Desk#2026' \
  --data "$(setting SQLServerDataDirectory)" --backup "$(setting SQLServerBackupDirectory)" \
  --schema "$here/../../src/Database/VirtualDesk.sql" > "${TMPDIR:-/tmp}/virtualdesk-sqlserver.log" 2>&1 &
pid=$!
for _ in $(seq 1 60); do
  if (echo > /dev/tcp/127.0.0.1/1433) 2> /dev/null; then echo "$pid"; exit 0; fi
  kill -0 "$pid" 2> /dev/null || break
  sleep 0.5
done
echo "The SQL Server stand-in did not start; see ${TMPDIR:-/tmp}/virtualdesk-sqlserver.log" >&2
exit 1
