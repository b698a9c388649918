#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono and Xvfb.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/IXLETEC.Tests.vbproj -nologo -v q
cd tests/bin/Debug/net48
MONO_IOMAP=all timeout 900 xvfb-run -a -n $((100 + RANDOM % 900)) mono xunit.console.exe IXLETEC.Tests.dll
