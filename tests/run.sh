#!/usr/bin/env bash
# Builds the library, the program and the tests, then runs every test under Mono on a virtual
# display (the forms need one).
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/PlateHex.Tests -c Release -nologo -v quiet
out=tests/PlateHex.Tests/bin/Release/net48
export MONO_IOMAP=all MONO_WINFORMS_XIM_STYLE=disabled
xvfb-run -a -s "-screen 0 1280x1024x24" mono "$out/xunit.console.exe" "$out/PlateHex.Tests.dll" -noshadow -parallel none
