#!/bin/bash
# Starts the program in Xvfb, with the stand-in update server from stubs/ beside it on 127.0.0.1:8089,
# which the program reaches through the http_proxy setting. The server announces the version in
# stubs/UpdateServer/radiover.txt, read afresh at each check: write a newer one there to be offered it.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/RadioApp.vbproj -v q -nologo
dotnet build stubs/UpdateServer/UpdateServer.vbproj -v q -nologo
mono stubs/UpdateServer/bin/Debug/net48/UpdateServer.exe 8089 stubs/UpdateServer/radiover.txt &
server=$!
trap 'kill $server' EXIT
http_proxy=http://127.0.0.1:8089 xvfb-run -a -s "-screen 0 1280x1024x24" mono src/bin/Debug/net48/RadioApp.exe
