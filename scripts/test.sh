#!/usr/bin/env bash
# Builds RPS Eletrônico and its tests, prepares the machine and the tests' database, runs all tests.
set -euo pipefail
root=$(cd "$(dirname "$0")/.." && pwd)
bash "$root/scripts/setup.sh" "$root/tests/bin/Debug/net48"
. "$root/scripts/display.sh"
dotnet test "$root/tests/RpsEletronico.Tests.vbproj" --blame-hang-timeout 10m "$@"
