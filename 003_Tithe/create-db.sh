#!/bin/sh
# Creates DATAFOLDER/Data1/Tithe.db3 and DATAFOLDER/EmptyDB/Tithe.db3 from src/Tithe.sql
# (+ src/ReportTemplates.sql when present) with sqlite3. A database that already exists is left alone.
set -e
if [ $# -ne 1 ]; then
    echo "usage: $0 DATAFOLDER" >&2
    exit 2
fi
src="$(cd "$(dirname "$0")" && pwd)/src"
for sub in Data1 EmptyDB; do
    db="$1/$sub/Tithe.db3"
    [ -e "$db" ] && continue
    mkdir -p "$1/$sub"
    rm -f "$db.tmp"
    if [ -f "$src/ReportTemplates.sql" ]; then
        cat "$src/Tithe.sql" "$src/ReportTemplates.sql" | sqlite3 -bail "$db.tmp"
    else
        sqlite3 -bail "$db.tmp" < "$src/Tithe.sql"
    fi
    mv "$db.tmp" "$db"
done
