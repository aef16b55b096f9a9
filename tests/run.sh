#!/bin/bash
# Builds and runs the tests: bash tests/run.sh
# The test host runs under Mono with the Windows path stand-in, German culture and an X display.
set -e
here="$(cd "$(dirname "$0")/.." && pwd)"
gcc -shared -fPIC -O2 -o "$here/stubs/winpath.so" "$here/stubs/winpath.c" -ldl
if [ -z "$DISPLAY" ]; then
    export DISPLAY=:98
    pgrep -f "Xvfb :98" >/dev/null || (Xvfb :98 -screen 0 1920x1080x24 >/dev/null 2>&1 &)
    sleep 1
fi
sh "$here/stubs/printer.sh"
# BMPro where Mono looks for it (the template Brimat1.mdb is built by the tests' setup)
install -D -m 755 "$here/stubs/BMPro.sh" "/Bridgemate Pro/BMPro.exe" || echo "BMPro-Stand-in nicht installiert" >&2
settings="$(mktemp --suffix=.runsettings)"
cat > "$settings" <<XML
<RunSettings><RunConfiguration><DisableParallelization>true</DisableParallelization>
<EnvironmentVariables><LANG>de_DE.UTF-8</LANG><LD_PRELOAD>$here/stubs/winpath.so</LD_PRELOAD><DISPLAY>$DISPLAY</DISPLAY></EnvironmentVariables>
</RunConfiguration></RunSettings>
XML
dotnet test "$here/tests/AllesBridge20.Tests/AllesBridge20.Tests.vbproj" --settings "$settings" "$@"
