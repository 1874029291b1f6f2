#!/usr/bin/env bash
# Builds everything and runs every test. Starts what the tests need and stops it after: an X
# server (Xvfb) for the windows, and the SQL Server stand-in on port 14333 with a fresh data
# folder holding the POS schema, created through the sqlcmd stand-in. Mono's open-file dialog starts
# in XDG_DESKTOP_DIR where it has saved no last folder: that is the temporary folder, which exists.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build POSSuite.slnx
work=$(mktemp -d)
Xvfb :87 -screen 0 1024x768x24 -nolisten tcp -noreset >/dev/null 2>&1 &
xvfb=$!
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll 14333 "$work/data" &
server=$!
trap 'kill $xvfb $server 2>/dev/null || true; rm -rf "$work"' EXIT
export DISPLAY=:87 MONO_IOMAP=all LANG=en_US.UTF-8 PATH="$PWD/stubs/sqlcmd:$PATH" SQLSERVER_STANDIN_DATA="$work/data" XDG_DESKTOP_DIR="$work"
for _ in $(seq 100); do [ -e /tmp/.X11-unix/X87 ] && (exec 3<>/dev/tcp/127.0.0.1/14333) 2>/dev/null && break; sleep 0.1; done
sqlcmd -b -S 127.0.0.1,14333 -d POSDATABASE.MDF -i 003_POS/src/POSDATABASE.sql
dotnet test POSSuite.slnx --no-build -m:1
