#!/bin/bash
# Installs what the program and its tests need, builds them, and runs the tests under Xvfb with the
# licence server stand-in running. Prints "N passed, N failed"; exits non-zero on a failure.
set -euo pipefail
cd "$(dirname "$0")/.."
bash install.sh
dotnet build tests/App.Tests/App.Tests.vbproj -nologo -v q
python3 stubs/licence_server.py & stub=$!
trap 'kill $stub' EXIT
HOME="$(mktemp -d)" PATH="$PWD/stubs:$PATH" MONO_IOMAP=all LANG=C \
  xvfb-run -a -s "-screen 0 1280x1024x24" timeout 1200 mono tests/App.Tests/bin/Debug/net48/App.Tests.exe
