#!/usr/bin/env bash
# Builds the program, the stand-in in stubs/ and the tests, then runs the tests under Mono:
# in the current DISPLAY, or with none in an Xvfb of their own that stops with them.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/JalvaVio.Tests.vbproj
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
run=(mono "${packages%/}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" tests/bin/Debug/net48/JalvaVio.Tests.dll)
if [ -n "${DISPLAY:-}" ]; then "${run[@]}"; else xvfb-run -a "${run[@]}"; fi
