#!/usr/bin/env bash
# Builds the stand-ins and the program, starts the game stand-in in a scratch folder, then the
# program: on this display, or under Xvfb on :99 (with openbox) when there is none.
set -euo pipefail
root=$(cd "$(dirname "$0")" && pwd)
make -C "$root/stubs"
dotnet build "$root/src/HaloMCCToolbox.vbproj"
scratch=$(mktemp -d)
cd "$scratch"
"$root/stubs/game/MCC-Win64-Shipping.exe" & game=$!
trap 'kill $game' EXIT
if [ -z "${DISPLAY:-}" ]; then
    export DISPLAY=:99
    Xvfb :99 -screen 0 1280x1024x24 & sleep 1
    openbox & sleep 1
fi
echo "The game stand-in's modules are in $scratch"
LD_LIBRARY_PATH="$root/stubs/user32" mono "$root/src/bin/Debug/net48/HaloMCCToolbox.exe"
