#!/usr/bin/env bash
# Starts Evvofen: builds it, lays out /Evvofen when missing, starts the stand-in servers
# (stubs/stand-ins.sh), runs the program through the services proxy (under xvfb-run where there
# is no display) and ends the stand-ins when the program ends.
set -u
cd "$(dirname "$0")"
root=$(pwd)
dotnet build src/Evvofen.vbproj -c Release -o "$root/src/bin/out" -nologo -v q || exit 1
bash install/install.sh || exit 1
bash stubs/stand-ins.sh start || exit 1
trap 'bash "$root/stubs/stand-ins.sh" stop' EXIT
export PATH="$root/stubs/bin:$PATH" http_proxy=http://127.0.0.1:8089
if [ -n "${DISPLAY:-}" ]; then
  mono "$root/src/bin/out/Evvofen.exe"
else
  xvfb-run -a -s "-screen 0 1280x1024x24" mono "$root/src/bin/out/Evvofen.exe"
fi
