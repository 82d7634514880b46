#!/usr/bin/env bash
# Starts Layout Calculations on the current DISPLAY, building it first when the build is missing
# or older than its sources.
set -euo pipefail
cd "$(dirname "$0")"
exe=src/bin/Debug/net48/LayoutCalculations.exe
if [ ! -f "$exe" ] || [ -n "$(find src -path src/bin -prune -o -path src/obj -prune -o -type f -newer "$exe" -print -quit)" ]; then
  dotnet build src/LayoutCalculations.vbproj
fi
bash stubs/printer.sh
export MONO_IOMAP=all FONTCONFIG_FILE="$PWD/stubs/fonts.conf"
exec mono "$exe"
