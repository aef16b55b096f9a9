#!/bin/bash
# Starts Alles Bridge 2.0 under Mono: ./start.sh  (data folder: ./data, or $ALLES_BRIDGE_DATA)
set -e
here="$(cd "$(dirname "$0")" && pwd)"
data="${ALLES_BRIDGE_DATA:-$here/data}"
dotnet build "$here/src/AllesBridge20.vbproj" -nologo -v q
gcc -shared -fPIC -O2 -o "$here/stubs/winpath.so" "$here/stubs/winpath.c" -ldl
mkdir -p "$data/C:/Alles Bridge 2.0"
# Bridgemate stand-ins: the template Brimat1.mdb (SQLite) and BMPro where Mono looks for it
vorlage="$data/C:/Alles Bridge 2.0/Brimat1.mdb"
[ -f "$vorlage" ] || sqlite3 "$vorlage" < "$here/stubs/Brimat1.sql"
install -D -m 755 "$here/stubs/BMPro.sh" "/Bridgemate Pro/BMPro.exe" || echo "BMPro-Stand-in nicht installiert" >&2
if [ -z "$DISPLAY" ]; then
    export DISPLAY=:99
    pgrep -f "Xvfb :99" >/dev/null || (Xvfb :99 -screen 0 1400x900x24 >/dev/null 2>&1 &)
    sleep 1
fi
sh "$here/stubs/printer.sh"
cd "$data"
LANG=de_DE.UTF-8 LD_PRELOAD="$here/stubs/winpath.so" exec mono "$here/src/bin/Debug/net48/AllesBridge20.exe" "$@"
