#!/bin/bash
# Installs what the program needs, builds it and starts it: with the licence server stand-in
# running, stubs/ on PATH, and under Xvfb where there is no display.
set -euo pipefail
cd "$(dirname "$0")"
bash install.sh
dotnet build src/App.vbproj -nologo -v q
python3 stubs/licence_server.py & stub=$!
trap 'kill $stub' EXIT
export PATH="$PWD/stubs:$PATH" MONO_IOMAP=all LANG=C
xvfb=(); [ -n "${DISPLAY:-}" ] || xvfb=(xvfb-run -a -s "-screen 0 1280x1024x24")
"${xvfb[@]}" mono src/bin/Debug/net48/Website2APK.exe
