#!/usr/bin/env bash
# Builds RPS Eletrônico if needed, prepares the machine and the database, and starts the program.
set -euo pipefail
root=$(cd "$(dirname "$0")/.." && pwd)
exe="$root/src/bin/Debug/net48"
bash "$root/scripts/setup.sh" "$exe"
dotnet build -v q "$root/src/RpsEletronico.vbproj"
. "$root/scripts/display.sh"
cd "$exe" && exec mono RpsEletronico.exe
