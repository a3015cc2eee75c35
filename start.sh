#!/usr/bin/env bash
# Builds the program and starts it under Mono, on $DISPLAY when one is set, else on a virtual
# screen of its own.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/ObreLia.vbproj -nologo -v quiet
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then
    exec mono src/bin/Debug/net48/ObreLia.exe
else
    exec xvfb-run -a -s "-screen 0 1600x1000x24" mono src/bin/Debug/net48/ObreLia.exe
fi
