#!/usr/bin/env bash
# Builds the stand-in game server and makes it a native executable named accServer.exe (Mono then names the process "accServer").
set -euo pipefail
cd "$(dirname "$0")"
dotnet build -v q accServer.vbproj -c Release -o bin/out
mkbundle --simple bin/out/accServer.exe -o bin/accServer.exe --machine-config /etc/mono/4.5/machine.config --config /etc/mono/config
