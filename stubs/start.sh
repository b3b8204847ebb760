#!/bin/sh
# Starts the program here on its stand-ins: builds everything, lays out the stand-in game folder
# stubs/game, puts the gslist.exe stand-in into the program's folder, starts the homepage and
# game-server stand-ins, runs the program on the stand-in game, and stops the stand-ins when it exits.
set -e
stubs=$(cd "$(dirname "$0")" && pwd)
port=${HOMEPAGE_PORT:-18080}
dotnet build "$stubs/.." -nologo -v q
app=$stubs/../src/bin/Debug/net48
for map in bf2/strike_at_karkand bf2/gulf_of_oman bf2/devils_perch bf2/dalian_plant bf2/dragon_valley \
    bf2/fushe_pass bf2/kubra_dam bf2/mashtuur_city bf2/sharqi_peninsula bf2/zatar_wetlands \
    xpack/iron_gator xpack/night_flight; do
    mkdir -p "$stubs/game/mods/${map%/*}/levels/${map#*/}"
done
cp "$stubs/bf2/bin/Debug/net48/bf2.exe" "$stubs/game/"
cp "$stubs/gslist/bin/Debug/net48/gslist.exe" "$app/"
export FONTCONFIG_FILE="$stubs/fonts.conf" MONO_IOMAP=all http_proxy=http://127.0.0.1:$port GSLIST_SERVERS="$stubs/servers.txt"
mono "$stubs/Homepage/bin/Debug/net48/Homepage.exe" "$stubs/www" "$port" &
homepage=$!
mono "$stubs/GameServers/bin/Debug/net48/GameServers.exe" "$stubs/servers.txt" &
servers=$!
trap 'kill $homepage $servers' EXIT
trap 'exit 1' INT TERM
sleep 1
mono "$app/BBLite.exe" "$stubs/game/bf2.exe"
