#!/usr/bin/env bash
# Starts SLARechnerV2 under Mono: builds it where needed, brings up the printer stand-in and,
# where no display is set, a virtual one (:99).
set -e
cd "$(dirname "$0")"
dotnet build src/SLARechnerV2.vbproj -v q -nologo
bash stubs/printer.sh
if [ -z "${DISPLAY:-}" ]; then
  export DISPLAY=:99
  [ -e /tmp/.X11-unix/X99 ] || { Xvfb :99 -screen 0 1280x1024x24 & sleep 1; }
fi
export FONTCONFIG_FILE=$PWD/stubs/fonts.conf
exec mono src/bin/Debug/net48/SLARechnerV2.exe
