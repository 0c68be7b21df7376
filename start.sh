#!/usr/bin/env bash
# Builds and starts the program with http_proxy pointing at the registration stand-in in stubs/
# (127.0.0.1:8765), in the current DISPLAY or, with none, under Xvfb. A stand-in that already
# listens there is used as it is; one that this script starts stops with the program.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/JalvaVio.vbproj
dotnet build stubs/RegServer/RegServer.vbproj
if ! (exec 3<>/dev/tcp/127.0.0.1/8765) 2>/dev/null; then
  mono stubs/RegServer/bin/Debug/net48/RegServer.exe 8765 &
  trap "kill $!" EXIT
fi
export http_proxy=http://127.0.0.1:8765
run=(mono src/bin/Debug/net48/JalvaVio.exe)
if [ -n "${DISPLAY:-}" ]; then "${run[@]}"; else xvfb-run -a "${run[@]}"; fi
