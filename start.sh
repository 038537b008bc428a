#!/usr/bin/env bash
# Starts the program: "./start.sh" opens the manager window (MainForm), "./start.sh aging" the aging
# window (AgingForm). Both first build, then start the device stand-in on a pty pair: pick
# /dev/ttyUSB0 in the window's port list. The aging window also gets the local MES database.
set -e
cd "$(dirname "$0")"
dotnet build src/ZentaTix.vbproj -nologo -v q -clp:NoSummary
dotnet build stubs/DeviceStandIn/DeviceStandIn.vbproj -nologo -v q -clp:NoSummary
bash stubs/services.sh
[ "$1" != aging ] || bash scripts/mes-db.sh
export MONO_CONFIG=/tmp/zentatix-mono.config MONO_IOMAP=all
exec mono src/bin/Debug/net48/ZentaTix.exe "$@"
