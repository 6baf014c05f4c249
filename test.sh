#!/usr/bin/env bash
# Installs what is missing, builds the plug-ins and their stand-ins, and runs the tests under a
# display of their own (Xvfb), which ends with them.
set -euo pipefail
cd "$(dirname "$0")"
bash setup.sh
mkdir -p build
xvfb-run -a dotnet test tests/PluginTests.vbproj 2>&1 | tee build/test.log
# The test runner's summary, as a plain closing line.
grep -oE 'Failed: +[0-9]+, Passed: +[0-9]+' build/test.log | tail -n 1 | awk -F'[:,] +' '{ print $4 " passed, " $2 " failed" }'
