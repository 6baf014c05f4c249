#!/usr/bin/env bash
# Builds the plug-ins and starts the stand-in AutoCAD command line in the folder that it loads them
# from; it reads one command a line from standard input. Without a display it runs under Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
bash setup.sh >&2
mkdir -p build
dotnet build plugins.slnx > build/build.log || { cat build/build.log; exit 1; }
if [ -n "${DISPLAY:-}" ]; then
  exec mono build/run/AutoCAD.exe
else
  exec xvfb-run -a mono build/run/AutoCAD.exe
fi
