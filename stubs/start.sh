#!/usr/bin/env bash
# Starts the program with its stand-ins: a working copy of the sample simulator state (FSUIPC_SIM).
# Without a display it runs under Xvfb.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build src/IXLETEC.vbproj -nologo -v q
[ -f sim.txt ] || cp stubs/sim/sim.txt sim.txt
export FSUIPC_SIM="$PWD/sim.txt" MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then mono src/bin/Debug/net48/IXLETEC.exe; else xvfb-run -a mono src/bin/Debug/net48/IXLETEC.exe; fi
