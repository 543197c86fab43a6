#!/usr/bin/env bash
# Builds the program and its tests, lays out /Evvofen, starts the stand-in servers, runs the
# tests under Xvfb and Mono through the services proxy,
# and closes with the line "N passed, N failed".
set -u
cd "$(dirname "$0")/.."
root=$(pwd)
dotnet build tests/Evvofen.Tests.vbproj -c Release -o "$root/tests/bin/out" -nologo -v q || exit 1
bash install/install.sh || exit 1
export EVVOFEN_INSTALL="$root/install" EVVOFEN_STANDINS="${EVVOFEN_STANDINS:-/tmp/evvofen-stand-ins}"
bash stubs/stand-ins.sh start || exit 1
trap 'bash "$root/stubs/stand-ins.sh" stop' EXIT
export PATH="$root/stubs/bin:$PATH" http_proxy=http://127.0.0.1:8089
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
xml="$root/tests/bin/results.xml"
# libgdiplus and Mono's X11 driver are not thread-safe: now and then Mono aborts (GdipDeleteFont,
# XFilterEvent) and its crash report can hang. A large nursery keeps collections (and the finalizer)
# mostly to the quiet points between tests; a run that leaves no results is run again (three runs at most).
export MONO_GC_PARAMS=nursery-size=256m
for attempt in 1 2 3; do
  rm -f "$xml"
  xvfb-run -a -s "-screen 0 1024x768x24" timeout -k 10 600 mono "$runner" "$root/tests/bin/out/Evvofen.Tests.dll" -noshadow -noappdomain -xml "$xml" "$@"
  [ -s "$xml" ] && break
  echo "The runner ended without results (attempt $attempt)."
done
python3 - "$xml" <<'PY'
import sys, xml.etree.ElementTree as ET
try:
    a = ET.parse(sys.argv[1]).getroot().find("assembly")
    p, f = int(a.get("passed")), int(a.get("failed")) + int(a.get("errors", "0"))
except Exception:
    p, f = 0, 1
print(f"{p} passed, {f} failed")
sys.exit(1 if f or not p else 0)
PY
