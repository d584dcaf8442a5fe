#!/bin/sh
# Stand-in for the Microsoft Access ODBC driver: builds the SQLite-backed driver, registers it with
# unixODBC as "Microsoft Access Driver (*.mdb)" and, given a data folder, creates <folder>/MLL.mdb.
# Usage: stubs/odbc/setup.sh [data folder]   (needs unixodbc unixodbc-dev libsqliteodbc sqlite3 gcc)
set -e
here=$(cd "$(dirname "$0")" && pwd)
arch=$(gcc -print-multiarch 2>/dev/null || dpkg-architecture -qDEB_HOST_MULTIARCH)
sqlite_odbc=/usr/lib/$arch/odbc/libsqlite3odbc.so
[ -f "$sqlite_odbc" ] || { echo "missing $sqlite_odbc (apt-get install libsqliteodbc)" >&2; exit 1; }
mkdir -p "$here/build"
gcc -Wall -O2 -shared -fPIC -DSQLITE_ODBC="\"$sqlite_odbc\"" -o "$here/build/libaccessodbc.so" "$here/access_odbc.c" -ldl

# -i -d -r replaces the entry of that name, so running this again adds no duplicate.
name='Microsoft Access Driver (*.mdb)'
ini=$(mktemp)
printf '[%s]\nDescription=Access .mdb stand-in on SQLite\nDriver=%s\nUsageCount=1\n' \
    "$name" "$here/build/libaccessodbc.so" > "$ini"
odbcinst -i -d -r -f "$ini" >/dev/null
rm -f "$ini"
echo "registered [$name] -> $here/build/libaccessodbc.so"

if [ -n "$1" ]; then
    schema="$here/../../src/MLL.sql"
    mkdir -p "$1"
    if [ -f "$1/MLL.mdb" ]; then
        echo "$1/MLL.mdb already exists, left as is"
    else
        [ -f "$schema" ] || { echo "missing $schema" >&2; exit 1; }
        sqlite3 -bail "$1/MLL.mdb" < "$schema" || { rm -f "$1/MLL.mdb"; exit 1; }
        echo "created $1/MLL.mdb from $schema"
    fi
fi
