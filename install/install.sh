#!/usr/bin/env bash
# Lays out the install tree at /Evvofen (or at $1) and makes the database etc/EvvofenDb.mdb,
# a SQLite file, from etc/EvvofenDb.sql when it is missing. Files already there are kept.
set -eu
src="$(cd "$(dirname "$0")" && pwd)"
dest="${1:-/Evvofen}"
mkdir -p "$dest"
for t in Video Audio Image Other; do
  mkdir -p "$dest/htdocs/$t/flv" "$dest/htdocs/$t/thumbnail/mini" "$dest/htdocs/$t/thumbnail/large"
done
mkdir -p "$dest/htdocs/Viewer" "$dest/lib" "$dest/messages" "$dest/sbin"
(cd "$src" && find . -type d ! -name . -exec mkdir -p "$dest/{}" \;)
(cd "$src" && find . -type f ! -name install.sh -exec cp -n {} "$dest/{}" \;)
install -m 755 "$src/../stubs/sbin/ffmpeg.exe" "$src/../stubs/sbin/QWM.exe" "$src/../stubs/sbin/flvtool2.exe" "$dest/sbin/"
if [ ! -f "$dest/etc/EvvofenDb.mdb" ]; then
  sqlite3 "$dest/etc/EvvofenDb.mdb" < "$src/etc/EvvofenDb.sql"
fi
# The local web server EvvofenServer.exe is Debian's lighttpd under that name, its modules in lib/.
install -m 755 /usr/sbin/lighttpd "$dest/sbin/EvvofenServer.exe"
cp -n /usr/lib/lighttpd/*.so "$dest/lib/"
# The registry key that Windows always has: Options and the wizard keep "start with the system" there.
mkdir -p "$HOME/.mono/registry/CurrentUser/software/microsoft/windows/currentversion/run"
