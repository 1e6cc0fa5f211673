#!/usr/bin/env bash
# Builds Zalsatec.Net and its tests, runs the tests under Mono in a virtual display, and ends with
# the line "N passed, N failed".
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
dotnet build "$here/ZalsatecNet.Tests/ZalsatecNet.Tests.vbproj" -nologo -v q
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: *//')
runner="$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
results=$(mktemp -d)
cd "$here/ZalsatecNet.Tests/bin/Debug"
status=0
for essai in 1 2 3; do
  status=0
  rm -f "$results/resultats.xml"
  MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" timeout -k 10 400 mono "$runner" ZalsatecNet.Tests.dll -noshadow -xml "$results/resultats.xml" || status=$?
  # A virtual display that could not be opened fails every test, and Mono's drawing library now and
  # then aborts the run when it frees a font (no results at all, or a run that hangs in Mono's crash
  # report until the time limit ends it): try again.
  [ -f "$results/resultats.xml" ] && ! grep -q "Could not open display" "$results/resultats.xml" && break
  sleep 2
done
count() { grep -o "<assembly [^>]* $1=\"[0-9]*\"" "$results/resultats.xml" | grep -o "$1=\"[0-9]*\"" | grep -o '[0-9]*' || echo 0; }
if [ -f "$results/resultats.xml" ]; then
  echo "$(count passed) passed, $(( $(count failed) + $(count errors) )) failed"
else
  echo "0 passed, 1 failed"
  status=1
fi
exit $status
