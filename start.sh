#!/usr/bin/env bash
# Builds everything, starts the server stand-in on a fresh database, then ZalvoFen.exe under Mono
# on the display ($DISPLAY; under no display run it as `xvfb-run -a ./start.sh`).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build ZalvoFen.slnx -v q -nologo
db="$(mktemp -d)/zalvofen.db"
mono stubs/RestaurantServer/bin/Debug/net48/RestaurantServer.exe 8731 "$db" > /dev/null &
server=$!
trap 'kill $server' EXIT
sleep 2
# The screens are laid out for Microsoft Sans Serif; fonts.conf gives Mono a font of its metrics.
FONTCONFIG_FILE="$PWD/fonts.conf" mono src/bin/Debug/net48/ZalvoFen.exe
