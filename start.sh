#!/bin/bash
# Starts TalneVia under Mono. Builds first when the program is missing or older than its
# source, then runs in the working folder (TALNEVIA_WORK, default ./work), which holds the
# program's Windows-path files and the C:\cgui folder the installer makes. Uses $DISPLAY when
# set, Xvfb otherwise. Arguments are passed on (-dev, -update, ...).
set -e
here=$(cd "$(dirname "$0")" && pwd)
exe="$here/src/bin/Debug/net48/TalneVia.exe"
if [ ! -f "$exe" ] || [ -n "$(find "$here/src" "$here/stubs" -newer "$exe" -type f \( -name '*.vb' -o -name '*.resx' -o -name '*.vbproj' \) -not -path '*/obj/*' | head -1)" ]; then
    dotnet build "$here/src/TalneVia.vbproj" -nologo -v q >&2
fi
work="${TALNEVIA_WORK:-$here/work}"
mkdir -p "$work/C:\\cgui"
cd "$work"
if [ -n "$DISPLAY" ]; then
    exec mono "$exe" "$@"
else
    exec xvfb-run -a -s "-screen 0 1920x1080x24" mono "$exe" "$@"
fi
