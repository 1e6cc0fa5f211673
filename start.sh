#!/usr/bin/env bash
# Starts Zalsatec.Net: builds it when it is not built yet, lays out its data folder where it is
# missing (./donnees, or the folder ZALSATEC_DONNEES names) and runs the program from there, with the
# French settings (dates day/month/year) it is written for.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
dir="${ZALSATEC_DONNEES:-$here/donnees}"
exe="$here/src/bin/Debug/ZalsatecNet.exe"
[ -f "$exe" ] || dotnet build "$here/src/ZalsatecNet.vbproj" -nologo -v q
mkdir -p "$dir"
bash "$here/src/data/layout.sh" "$dir"
cd "$dir"
if [ -z "${DISPLAY:-}" ]; then
  exec env MONO_IOMAP=all LANG=fr_FR.UTF-8 xvfb-run -a -s "-screen 0 1280x1024x24" mono "$exe"
fi
exec env MONO_IOMAP=all LANG=fr_FR.UTF-8 mono "$exe"
