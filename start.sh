#!/usr/bin/env bash
# Builds NorreVio if needed and starts it under Mono from its build folder, its working folder,
# with the Persian Windows locale; under Xvfb when no display is set. run-tests.sh installs what
# this needs.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/NorreVio.vbproj -nologo -v q
cd src/bin/Debug/net48
export LC_ALL=fa_IR.CP1256 MONO_IOMAP=all
if [ -z "${DISPLAY:-}" ]; then
    exec xvfb-run -a -s "-screen 0 1280x1024x24" mono NorreVio.exe
fi
exec mono NorreVio.exe
