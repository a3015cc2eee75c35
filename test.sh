#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono with a virtual screen.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/ObreLia.Tests.vbproj -nologo -v quiet
export MONO_IOMAP=all
# A registry of its own for the run (HKEY_LOCAL_MACHINE), so the tests' values stay out of the machine's.
MONO_REGISTRY_PATH="$(mktemp -d)"
export MONO_REGISTRY_PATH
trap 'rm -rf "$MONO_REGISTRY_PATH"' EXIT
# The stand-in of the Windows tools the Tools menu starts (stubs/windows-tools), found on PATH.
export PATH="$PWD/stubs/windows-tools:$PATH"
RUNNER="$HOME/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
# A home of its own too: Mono keeps HKEY_CURRENT_USER in ~/.mono/registry, and the program's
# logging folder is under ~/.local/share.
HOME="$MONO_REGISTRY_PATH/home"
mkdir -p "$HOME"
xvfb-run -a mono "$RUNNER" tests/bin/Debug/net48/ObreLia.Tests.dll "$@"
