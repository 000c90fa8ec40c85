#!/usr/bin/env bash
# Starts the program: MariaDB up (db/setup.sh), a printer for print previews, a build, then Mono
# on this display (Xvfb :99 with openbox where there is none; look at it with a screenshot tool).
set -euo pipefail
cd "$(dirname "$0")"
005_WindowsApplication1/db/setup.sh
005_WindowsApplication1/setup-printer.sh
dotnet build 005_WindowsApplication1/src/WindowsApplication1.vbproj -o build
if [ -z "${DISPLAY:-}" ]; then
  # Xvfb with openbox, so that the main window can be maximized.
  command -v openbox >/dev/null || DEBIAN_FRONTEND=noninteractive apt-get install -y -q xvfb openbox
  export DISPLAY=:99
  pgrep -f "Xvfb :99" >/dev/null || (Xvfb :99 -screen 0 1280x1024x24 >/dev/null 2>&1 &)
  sleep 1
  pgrep -x openbox >/dev/null || (openbox >/dev/null 2>&1 &)
fi
# Thai text on the forms: fonts.conf maps Microsoft Sans Serif to Waree.
export FONTCONFIG_FILE="$PWD/fonts.conf"
MONO_IOMAP=all exec mono build/WindowsApplication1.exe
