#!/usr/bin/env bash
# Starts the built FenreVik.exe under Mono: on the desktop's display, or under xvfb-run where there is none.
cd "$(dirname "$0")"
export FONTCONFIG_FILE=$PWD/fonts.conf
if [ -n "${DISPLAY:-}" ]; then
  exec mono src/bin/Release/net48/FenreVik.exe
else
  exec xvfb-run -a -s "-screen 0 1920x1080x24" mono src/bin/Release/net48/FenreVik.exe
fi
