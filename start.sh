#!/usr/bin/env bash
# Builds the launcher and the stand-in game, fills the stand-in update server's folder
# (stubs/UpdateServer), serves it with Python's http.server on 127.0.0.1, points the launcher's
# three server settings at it, and starts the launcher under Mono in game/ (under Xvfb when no
# DISPLAY is set). The server stops when the launcher ends.
set -euo pipefail
cd "$(dirname "$0")"
port=${PORT:-8765}
dotnet build src
dotnet build stubs/QualeVex
server=stubs/UpdateServer
mkdir -p $server/store
for name in QualeVex.exe Updater.exe store/QualeVexsnapshot.exe store/QualeVexsnapshot2.exe store/QualeVexsnapshot3.exe; do
  cp stubs/QualeVex/bin/Debug/net48/QualeVex.exe $server/$name
done
python3 -m http.server $port -p HTTP/1.1 --bind 127.0.0.1 --directory $server >/dev/null 2>&1 &
trap 'kill $!' EXIT
sed -i -e "s#<value>.*</value>#<value>http://127.0.0.1:$port/</value>#" -e "/PingHost/{n;s#<value>.*</value>#<value>127.0.0.1</value>#}" src/bin/Debug/net48/TelmeRel.exe.config
mkdir -p game && cd game
if [ -n "${DISPLAY:-}" ]; then mono ../src/bin/Debug/net48/TelmeRel.exe; else xvfb-run -a mono ../src/bin/Debug/net48/TelmeRel.exe; fi
