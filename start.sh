#!/usr/bin/env bash
# Builds and starts the program, with a printer for its print dialog; what is sent to printer NAME lands in
# PRINTER_DIR/NAME.prn (PRINTER_DIR: the current folder unless set). Needs an X display (else: xvfb-run -a ./start.sh).
set -euo pipefail
here=$(pwd)
cd "$(dirname "$0")"
. stubs/setup.sh
dotnet build src -nologo -v q
cd "$here"
exec mono "$OLDPWD/src/bin/Debug/net48/VuePrintVB.exe"
