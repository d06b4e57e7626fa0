#!/bin/sh
# Builds the stand-ins that Mono runs with into stubs/build: the Access ODBC driver stand-in,
# registered under the Access driver's name in stubs/build/odbcinst.ini (point ODBCSYSINI at that
# folder), and the Windows path stand-in libwinpaths.so (for LD_PRELOAD).
set -e
here=$(cd "$(dirname "$0")" && pwd)
odbc=/usr/lib/$(gcc -print-multiarch)/odbc
mkdir -p "$here/build"
if [ ! -f "$here/build/libaccessodbc.so" ] || [ "$here/odbc/accessodbc.c" -nt "$here/build/libaccessodbc.so" ]; then
    gcc -shared -fPIC -O2 -o "$here/build/libaccessodbc.so" "$here/odbc/accessodbc.c" \
        -Wl,--no-as-needed "$odbc/libsqlite3odbc.so" -Wl,-rpath,"$odbc" -ldl
fi
if [ ! -f "$here/build/libwinpaths.so" ] || [ "$here/winpaths/winpaths.c" -nt "$here/build/libwinpaths.so" ]; then
    gcc -shared -fPIC -O2 -o "$here/build/libwinpaths.so" "$here/winpaths/winpaths.c" -ldl
fi
cat > "$here/build/odbcinst.ini" <<INI
[Microsoft Access Driver (*.mdb, *.accdb)]
Description=Access driver stand-in handing on to SQLite
Driver=$here/build/libaccessodbc.so
INI
touch "$here/build/odbc.ini"
