#!/usr/bin/env bash
# Builds the program and its tests, starts the printer stand-in, then runs every test under Mono
# and Xvfb with a scratch home folder (the program's folders and Mono's registry go there) and
# prints a closing line.
set -uo pipefail
root=$(cd "$(dirname "$0")/.." && pwd)
dotnet build "$root/tests/Loupe2015.Tests.vbproj" -nologo -v q || exit 1
bash "$root/stubs/printer.sh"    # the 印刷 tests print to the printer stand-in
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
scratch=$(mktemp -d)
out=$(mktemp)
(cd "$scratch" && HOME="$scratch" xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    "$root/tests/bin/Debug/net48/Loupe2015.Tests.dll") 2>&1 | tee "$out"
status=${PIPESTATUS[0]}
grep -oE "Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+" "$out" |
    awk -F'[:,] *' '{ print ($2 - $4 - $6 - $8) " passed, " ($4 + $6) " failed, " $8 " skipped" }'
grep -q "Total: " "$out" || status=1
exit "$status"
