#!/usr/bin/env bash
# Builds everything (the program, library 004 and their tests) and runs the tests under Mono,
# with MariaDB started by db/setup.sh and Xvfb where there is no display.
set -euo pipefail
cd "$(dirname "$0")"
005_WindowsApplication1/db/setup.sh
005_WindowsApplication1/setup-printer.sh
dotnet build tests/WindowsApplication1.Tests.vbproj
dotnet build 004_AxCrystalPrintControlLib/tests/AxCrystalPrintControlLib.Tests.csproj
runner=${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
export MONO_IOMAP=all
display=(); [ -n "${DISPLAY:-}" ] || display=(xvfb-run -a -s "-screen 0 1280x1024x24")
status=0
"${display[@]}" mono "$runner" tests/bin/Debug/net48/WindowsApplication1.Tests.dll \
  004_AxCrystalPrintControlLib/tests/bin/Debug/net48/AxCrystalPrintControlLib.Tests.dll | tee test-output.log || status=$?
awk '/Total: +[0-9]+, Errors/ { gsub(",", ""); t += $3; e += $5; f += $7; s += $9 }
     END { printf "%d passed, %d failed, %d skipped\n", t - e - f - s, e + f, s }' test-output.log
exit $status
