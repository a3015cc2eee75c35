#!/usr/bin/env bash
# Builds the program and starts it under Mono on the sample machine, on $DISPLAY when one is set,
# else on a virtual screen of its own.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/ObreLia.vbproj -nologo -v quiet
export MONO_IOMAP=all
# Windows gives every program its computer name in COMPUTERNAME; here it is this machine's.
export COMPUTERNAME="${COMPUTERNAME:-$(uname -n)}"
# The sample machine (stubs/sample-machine): its WMI repository for the WMI stand-in, and its
# registry for Mono (HKEY_LOCAL_MACHINE and HKEY_CLASSES_ROOT).
export WMI_REPOSITORY="$PWD/stubs/sample-machine/wmi.xml"
export MONO_REGISTRY_PATH="$PWD/stubs/sample-machine/registry"
# Mono reads HKEY_CURRENT_USER only from ~/.mono/registry: the sample's keys are copied there,
# never replacing a key already there (cp -n).
mkdir -p "$HOME/.mono/registry"
cp -rn stubs/sample-machine/registry/CurrentUser "$HOME/.mono/registry/"
# The Windows tools the Tools menu starts: their stand-in (stubs/windows-tools), found on PATH.
export PATH="$PWD/stubs/windows-tools:$PATH"
if [ -n "${DISPLAY:-}" ]; then
    exec mono src/bin/Debug/net48/ObreLia.exe
else
    exec xvfb-run -a -s "-screen 0 1600x1000x24" mono src/bin/Debug/net48/ObreLia.exe
fi
