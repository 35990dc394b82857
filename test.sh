#!/usr/bin/env bash
# Builds the program, its stand-ins and its tests, then runs all the tests under Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
. stubs/setup.sh
dotnet build tests/VuePrintVB.Tests -nologo -v q
PRINTER_DIR=$(mktemp -d)
export PRINTER_DIR
xvfb-run -a mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/VuePrintVB.Tests/bin/Debug/net48/VuePrintVB.Tests.dll -noshadow -parallel none | tee "$PRINTER_DIR/out.txt"
awk '/Total:/ { gsub(",", ""); for (i = 1; i < NF; i++) n[$i] = $(i + 1)
    print "xunit: " n["Total:"] - n["Errors:"] - n["Failed:"] - n["Skipped:"] " passed, " n["Errors:"] + n["Failed:"] " failed" }' "$PRINTER_DIR/out.txt"
