#!/usr/bin/env bash
# Starts the program: builds it, the COM-port library and the unit's stand-in (stubs/), joins
# COM3 in the program's folder to the stand-in with socat, runs the program with the COM-port
# library preloaded, and stops what it started when the program ends.
# Usage: ./start.sh [unit state file]   (a fresh unit when none is given; under xvfb-run -a where there is no display)
set -e
root=$(cd "$(dirname "$0")" && pwd)
bin=$root/src/bin/Release/net48
state=${1:+$(realpath -m "$1")}
dotnet build "$root/src/LiftCom900.vbproj" -c Release -nologo -v q
dotnet build "$root/stubs/LiftComUnit/LiftComUnit.vbproj" -c Release -nologo -v q
mkdir -p "$root/stubs/bin"
gcc -shared -fPIC -o "$root/stubs/bin/libcomport.so" "$root/stubs/comport.c" -ldl
# Mono's file dialog falls back to ~/Desktop when the folder it remembers is gone, and stays open without it
mkdir -p "$HOME/Desktop"
cd "$bin"
if [ -z "$state" ]; then state=$bin/unit.txt; rm -f "$state"; fi
rm -f COM3 unit
socat pty,raw,echo=0,link=COM3 pty,raw,echo=0,link=unit & socat_pid=$!
trap 'kill $unit_pid $socat_pid 2>/dev/null; rm -f COM3 unit' EXIT
while [ ! -e unit ]; do sleep 0.1; done
mono "$root/stubs/LiftComUnit/bin/Release/net48/LiftComUnit.exe" unit "$state" & unit_pid=$!
LD_PRELOAD="$root/stubs/bin/libcomport.so" mono LiftCom900.exe
