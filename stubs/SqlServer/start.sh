#!/usr/bin/env bash
# Stand-in for SQL Server used here for runs and tests: starts it in the background on 127.0.0.1:PORT
# (default 14330) with the SQLite database file DB (default stubs/SqlServer/DadosNFe.sqlite), builds it first
# if needed, and waits until it accepts connections. Its pid goes to ${TMPDIR:-/tmp}/sqlserver-standin.pid.
set -euo pipefail
here="$(cd "$(dirname "$0")" && pwd)"
port="${1:-14330}"
db="${2:-$here/DadosNFe.sqlite}"
dll="$here/bin/Debug/net10.0/SqlServer.dll"
[ -f "$dll" ] || dotnet build "$here/SqlServer.vbproj" -nologo -v q
nohup dotnet "$dll" "$port" "$db" > "${TMPDIR:-/tmp}/sqlserver-standin.log" 2>&1 &
echo $! > "${TMPDIR:-/tmp}/sqlserver-standin.pid"
for _ in $(seq 1 100); do
  (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null && exit 0
  sleep 0.2
done
echo "SQL Server stand-in did not start; see ${TMPDIR:-/tmp}/sqlserver-standin.log" >&2
exit 1
