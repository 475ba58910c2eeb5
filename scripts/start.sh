#!/usr/bin/env bash
# Starts the program: MariaDB (and db/ when the database is new), a build,
# then FreightUI.exe under Mono. Run it inside a desktop session, or under xvfb-run.
set -euo pipefail
top=$(cd "$(dirname "$0")/.." && pwd)
bash "$top/scripts/setup.sh"
exe="$top/FreightUI/bin/Debug/net48/FreightUI.exe"
dotnet build "$top/FreightUI/FreightUI.vbproj" -nologo -v q
cd "$(dirname "$exe")"
MONO_IOMAP=all exec mono FreightUI.exe "$@"
