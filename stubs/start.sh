#!/usr/bin/env bash
# Start step: builds the program and the stand-ins, puts the stand-in game server where the program looks for it,
# creates the shipped database when it is missing, starts the update and weather stand-ins on 127.0.0.1,
# points accmanager.ini at them (only keys that are not set yet), then starts the program under Xvfb.
set -euo pipefail
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
dotnet build -v q src/App.vbproj
dotnet build -v q stubs/UpdateServer/UpdateServer.vbproj
dotnet build -v q stubs/WeatherServer/WeatherServer.vbproj
bash stubs/accServer/build.sh
mkdir -p "$HOME/AccServerV5" "$HOME/AccManagerV5"
cp stubs/accServer/bin/accServer.exe "$HOME/AccServerV5/accServer.exe"
db=/usr/share/ACC-ServerManager_V5/ACCSM_Datenbank.accdb
mkdir -p "$(dirname "$db")"
[ -f "$db" ] || sqlite3 "$db" < src/Database/ACCSM_Datenbank.sql
ini="$HOME/AccManagerV5/accmanager.ini"
setkey() { # section key value: add the key when the file does not have it yet
  touch "$ini"
  grep -qi "^$2=" "$ini" && return 0
  if grep -qi "^\[$1\]" "$ini"; then sed -i "/^\[$1\]/I a $2=$3" "$ini"; else printf '[%s]\r\n%s=%s\r\n' "$1" "$2" "$3" >> "$ini"; fi
}
setkey Update DownloadBase "http://127.0.0.1:8086/accsm_V5"
setkey OWAPI UrlForecast "http://127.0.0.1:8765/v1/forecast"
mono stubs/UpdateServer/bin/Debug/net48/UpdateServer.exe 8086 & up=$!
mono stubs/WeatherServer/bin/Debug/net48/WeatherServer.exe 8765 & wp=$!
trap 'kill $up $wp 2>/dev/null || true' EXIT
xvfb-run -a -s "-screen 0 1400x900x24" mono src/bin/Debug/net48/AccServerManager.exe
