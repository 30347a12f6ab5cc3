#!/bin/bash
# Builds TalneVia and its tests, then runs them with xunit's console runner under Mono, one at
# a time, on $DISPLAY when set and on Xvfb otherwise, inside the network namespace of
# stubs/updates-netns.sh (the update tests start their own update server stand-in). Needs root.
set -e
here=$(cd "$(dirname "$0")" && pwd)
dotnet build "$here/TalneVia.Tests/TalneVia.Tests.vbproj" -nologo -v q -nodeReuse:false -p:UseSharedCompilation=false
runner=$(ls "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
dll="$here/TalneVia.Tests/bin/Debug/net48/TalneVia.Tests.dll"
netns=("$here/../stubs/updates-netns.sh" --no-server)
out=$(mktemp)
set +e
if [ -n "$DISPLAY" ]; then
    "${netns[@]}" mono --debug "$runner" "$dll" -parallel none -noappdomain "$@" | tee "$out"
else
    "${netns[@]}" xvfb-run -a -s "-screen 0 1920x1080x24" mono --debug "$runner" "$dll" -parallel none -noappdomain "$@" | tee "$out"
fi
rc=${PIPESTATUS[0]}
set -e
# The plain closing line: N passed, N failed.
grep -o "Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*" "$out" | tail -1 | awk -F'[:,] *' '{print $2-$6-$4 " passed, " $6+$4 " failed"}'
rm -f "$out"
exit $rc
