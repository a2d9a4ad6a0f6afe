#!/usr/bin/env bash
# Starts the stand-in server and the program with http_proxy pointing at it. Without a DISPLAY it
# runs under Xvfb. Build first (bash test.sh, or dotnet build mainForm.slnx).
cd "$(dirname "$0")"
PORT=${PORT:-8085}
(cd stubs/Server/bin/Debug/net48 && exec mono Server.exe "$PORT") &
SERVER=$!
trap 'kill $SERVER' EXIT
sleep 2
cd src/bin/Debug/net48
export http_proxy=http://127.0.0.1:$PORT MONO_IOMAP=all
if [ -n "$DISPLAY" ]; then mono mainForm.exe; else xvfb-run -a -s "-screen 0 1600x900x24" mono mainForm.exe; fi
