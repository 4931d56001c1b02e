#!/usr/bin/env bash
# Starts calvaNex under mono with the stand-ins it needs on this machine: the SQL Server stand-in on
# 127.0.0.1:1433 (its SQLite catalogs kept in run/data) and the push stand-in on 127.0.0.1:5080
# (what is sent is appended to run/push.jsonl). Stops them when the program closes.
# Without a display the program runs under xvfb-run.
set -euo pipefail
cd "$(dirname "$0")"
export DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1
for p in src/calvaNex.vbproj stubs/SqlServer/SqlServer.vbproj stubs/PushServer/PushServer.vbproj; do
  dotnet build "$p" -nologo -v q >/dev/null
done
mkdir -p run/data
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll --port 1433 --data run/data --schema src/Database >run/sqlserver.log 2>&1 &
sql=$!
dotnet stubs/PushServer/bin/Debug/net10.0/PushServer.dll --port 5080 --out run/push.jsonl >run/pushserver.log 2>&1 &
push=$!
trap 'kill $sql $push 2>/dev/null || true' EXIT
for port in 1433 5080; do
  for _ in $(seq 150); do (exec 3<>/dev/tcp/127.0.0.1/$port) 2>/dev/null && break; sleep 0.2; done
done
export LANG=da_DK.UTF-8 MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then
  mono src/bin/Debug/net48/calvaNex.exe
else
  xvfb-run -a mono src/bin/Debug/net48/calvaNex.exe
fi
