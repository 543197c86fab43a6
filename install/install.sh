#!/usr/bin/env bash
# Lays out the install tree at /Evvofen (or at $1) and makes the database etc/EvvofenDb.mdb,
# a SQLite file, from etc/EvvofenDb.sql when it is missing. Files already there are kept.
set -eu
src="$(cd "$(dirname "$0")" && pwd)"
dest="${1:-/Evvofen}"
mkdir -p "$dest"
(cd "$src" && find . -type d ! -name . -exec mkdir -p "$dest/{}" \;)
(cd "$src" && find . -type f ! -name install.sh -exec cp -n {} "$dest/{}" \;)
mkdir -p "$dest/sbin" && install -m 755 "$src/../stubs/sbin/ffmpeg.exe" "$src/../stubs/sbin/QWM.exe" "$src/../stubs/sbin/flvtool2.exe" "$dest/sbin/"
if [ ! -f "$dest/etc/EvvofenDb.mdb" ]; then
  sqlite3 "$dest/etc/EvvofenDb.mdb" < "$src/etc/EvvofenDb.sql"
fi
