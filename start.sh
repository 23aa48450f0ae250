#!/usr/bin/env bash
# Starts Loupe2015 on this machine: puts LoupeData in place as $HOME/Loupe2015/LoupeData when it
# is missing, makes the MyData/Print folder, starts the printer stand-in (stubs/printer.sh), puts
# the stand-ins in stubs/ first on PATH, then builds and runs the program from $HOME/Loupe2015.
# Without a display, run it as `xvfb-run -a ./start.sh`.
set -euo pipefail
root=$(cd "$(dirname "$0")" && pwd)
export LANG=${LANG:-C.UTF-8}    # Mono's Encoding.Default follows the locale
if [ ! -d "$HOME/Loupe2015/LoupeData" ]; then
    mkdir -p "$HOME/Loupe2015"
    cp -r "$root/LoupeData" "$HOME/Loupe2015/LoupeData"
fi
mkdir -p "$HOME/Loupe2015/MyData/Print"    # the views save their pages here (画像, 保存)
bash "$root/stubs/printer.sh"
export PATH="$root/stubs:$PATH"
dotnet build "$root/src" -nologo -v q
cd "$HOME/Loupe2015"
exec mono "$root/src/bin/Debug/net48/Loupe2015.exe"
