#!/usr/bin/env bash
# Builds Ruleta and the version-server stand-in (stubs/), starts the stand-in on 127.0.0.1 and then
# the program, with http_proxy pointing at the stand-in. It runs on $DISPLAY: your desktop, or Xvfb.
set -e
cd "$(dirname "$0")"
dotnet build src -v q -nologo
dotnet build stubs/VerzeServer -v q -nologo
port=${VERZE_PORT:-8765}
mono stubs/VerzeServer/bin/Debug/net48/VerzeServer.exe "$port" stubs/verzeRu.txt &
server=$!
trap 'kill $server' EXIT
sleep 1
http_proxy=http://127.0.0.1:$port mono src/bin/Debug/net48/WindowsApplication1.exe
