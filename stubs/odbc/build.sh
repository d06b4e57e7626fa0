#!/bin/sh
# Builds the Access ODBC driver stand-in and registers it under the Access driver's name in
# build/odbcinst.ini; point ODBCSYSINI at that folder.
set -e
here=$(cd "$(dirname "$0")" && pwd)
odbc=/usr/lib/$(gcc -print-multiarch)/odbc
mkdir -p "$here/build"
if [ ! -f "$here/build/libaccessodbc.so" ] || [ "$here/accessodbc.c" -nt "$here/build/libaccessodbc.so" ]; then
    gcc -shared -fPIC -O2 -o "$here/build/libaccessodbc.so" "$here/accessodbc.c" \
        -Wl,--no-as-needed "$odbc/libsqlite3odbc.so" -Wl,-rpath,"$odbc" -ldl
fi
cat > "$here/build/odbcinst.ini" <<INI
[Microsoft Access Driver (*.mdb, *.accdb)]
Description=Access driver stand-in handing on to SQLite
Driver=$here/build/libaccessodbc.so
INI
touch "$here/build/odbc.ini"
