#!/usr/bin/env bash
# Builds the device stand-in, the program and its tests, then runs the tests under Mono.
# It needs a display: run it as `xvfb-run -a bash tests/run.sh` where there is none.
set -euo pipefail
cd "$(dirname "$0")/.."
gcc -shared -fPIC -o stubs/libcoredll.so stubs/coredll.c
dotnet build tests -nologo
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
LD_LIBRARY_PATH="$PWD/stubs" mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" tests/bin/Debug/net48/WellaVio.Tests.dll
