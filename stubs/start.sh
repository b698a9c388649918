#!/usr/bin/env bash
# Starts the program with its stand-ins: the airline's web service (reached through http_proxy, ended
# when the program closes) and a working copy of the sample simulator state (FSUIPC_SIM).
# Without a display it runs under Xvfb.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build src/IXLETEC.vbproj -nologo -v q
dotnet build stubs/SkyLedger/SkyLedger.vbproj -nologo -v q
mono stubs/SkyLedger/bin/Debug/net48/SkyLedger.exe 8642 &
service=$!
trap 'kill $service' EXIT
[ -f sim.txt ] || cp stubs/sim/sim.txt sim.txt
export FSUIPC_SIM="$PWD/sim.txt" MONO_IOMAP=all http_proxy=http://127.0.0.1:8642
if [ -n "${DISPLAY:-}" ]; then mono src/bin/Debug/net48/IXLETEC.exe; else xvfb-run -a -n $((100 + RANDOM % 900)) mono src/bin/Debug/net48/IXLETEC.exe; fi
