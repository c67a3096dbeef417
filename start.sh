#!/usr/bin/env bash
# Starts Butlers under Mono with the simulated unit of stubs/HidLibrary.
# BUTLER_DEVICE_DIR names the unit's folder (default: ~/butler-unit). Arguments go to the
# program (/it /en /fr /de, -admin, -debug).
set -e
root=$(cd "$(dirname "$0")" && pwd)
bin="$root/Butlers/bin/Debug/net48"
[ -f "$bin/Butlers.exe" ] || dotnet build "$root/Butlers/Butlers.vbproj"
export MONO_IOMAP=all
export BUTLERS_START_SCRIPT="$root/start.sh"   # for the "Butlers Admin" desktop launcher
export BUTLER_DEVICE_DIR=${BUTLER_DEVICE_DIR:-$HOME/butler-unit}
mkdir -p "$BUTLER_DEVICE_DIR"
cd "$bin"
# Mono starts a managed .exe only if it has its run bit: the program restarts itself, and the
# firmware update writes the flasher over boot.exe in this folder, which keeps the bit.
[ -e boot.exe ] || touch boot.exe
chmod +x Butlers.exe boot.exe
exec mono Butlers.exe "$@"
