#!/bin/sh
# Builds both parts, the stand-ins and the host stand-in into bin/ (the install folder, strAppPath),
# then makes the databases (SQLite files named .mdb) and copies the data files beside them.
set -e
cd "$(dirname "$0")"
OUT="${BUILD_ROOT:-$PWD}/bin"
dotnet build APEX.slnx -nologo -v q -clp:ErrorsOnly
mkdir -p "$OUT/Databases" "$OUT/LayerFiles"
for f in Databases/*; do
  [ -e "$f" ] || continue
  case "$f" in
    *.sql) db="$OUT/Databases/$(basename "$f" .sql).mdb"; rm -f "$db"; sqlite3 "$db" < "$f" ;;
    *) cp -r "$f" "$OUT/Databases/" ;;
  esac
done
[ -d LayerFiles ] && cp -r LayerFiles/. "$OUT/LayerFiles/"
exit 0
