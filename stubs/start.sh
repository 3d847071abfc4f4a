#!/bin/bash
# Start command: builds the launcher and its stand-ins, lays out a run folder, serves the stand-in
# update server on 127.0.0.1 and starts the launcher under Mono against it (on $DISPLAY). The server
# ends when the launcher exits.
# PORT: the server's port (8780); RUN_DIR: the run folder (run/ at the repo root);
# GAME_VERSION: the game version the server offers (1.0).
set -eu
root=$(cd "$(dirname "$0")/.." && pwd)
run=${RUN_DIR:-$root/run}
port=${PORT:-8780}
for project in src/PKMNCC.vbproj stubs/StandIn/StandIn.vbproj stubs/UpdateServer/UpdateServer.vbproj; do
  dotnet build "$root/$project" -o "$run/$(basename "$project" .vbproj)" -v q -nologo
done
# The server's folder: the newest game version, the game zip (the game, the netplay client and
# AntiMicroX, all the stand-in) and the launcher's update installer.
www=$run/www game=$run/game
rm -rf "$www" "$game"
mkdir -p "$www" "$game/antimicrox"
printf '%s' "${GAME_VERSION:-1.0}" > "$www/pkmnccgv.txt"
for name in pkmncc.exe LilithPort.exe antimicrox/antimicrox.exe; do cp "$run/StandIn/StandIn.exe" "$game/$name"; done
(cd "$game" && python3 -m zipfile -c "$www/pkmncc.zip" pkmncc.exe LilithPort.exe antimicrox)
cp "$run/StandIn/StandIn.exe" "$www/setup.exe"
sed -i "s|<value>https://[^<]*</value>|<value>http://127.0.0.1:$port/</value>|" "$run/PKMNCC/PKMNCC.exe.config"
mono "$run/UpdateServer/UpdateServer.exe" "$www" "$port" &
server=$!
trap 'kill $server' EXIT
cd "$run/PKMNCC"
FONTCONFIG_FILE="$root/stubs/fonts.conf" mono PKMNCC.exe
