#!/bin/sh
# Lays out a working folder for the program under MONO_IOMAP=all: its install folder is the
# folder named C: in it. A new database, C:/Models/SWMM_AGRO/SWMM_AGRO.accdb, is made from
# src/SWMM_AGRO.sql and loaded with the sample content of stubs/sample when it is absent.
set -e
here=$(cd "$(dirname "$0")" && pwd)
models="$1/C:/Models/SWMM_AGRO"
[ -f "$models/SWMM_AGRO.accdb" ] && exit 0
mkdir -p "$models/Scenarios" "$models/Weather" "$models/Runs"
for app in Default Draft Sample; do
    mkdir -p "$models/Applications/$app"
done
cp "$here/sample/Residential.inp" "$models/Scenarios/DefaultResidential.inp"
cp "$here/sample/Residential.inp" "$models/Scenarios/SampleResidential.inp"
cat "$here/../src/SWMM_AGRO.sql" "$here/sample/sample.sql" | sqlite3 "$models/SWMM_AGRO.accdb"
