#!/usr/bin/env bash
# Starts the program: MariaDB (and db/ when the database is new), a build,
# then FreightUI.exe under Mono. Run it inside a desktop session, or under xvfb-run.
set -euo pipefail
top=$(cd "$(dirname "$0")/.." && pwd)
bash "$top/scripts/setup.sh"
exe="$top/002_FreightUI/src/bin/Debug/net48/FreightUI.exe"
dotnet build "$top/002_FreightUI/src/FreightUI.vbproj" -nologo -v q
cd "$(dirname "$exe")"
MONO_IOMAP=all exec mono FreightUI.exe "$@"
