#!/usr/bin/env bash
# Starts the program under Mono with what it needs from stubs/: builds it when it is not built yet, creates the
# database file from its schema (src/Resources/Database/VM2X.sql) where the connection string points when it is
# missing, and runs it with the stand-in VM2x device on /dev/ttyUSB0 in a private /dev (never the machine's /dev/ttyS0).
#   ./start.sh                     VM2X_DEVICE_DATA=<file> picks the device's data file (default stubs/VM2xDevice/device.txt)
#   xvfb-run -a ./start.sh         the same on a virtual display
set -e
cd "$(dirname "$0")"
exe=src/bin/Debug/net48/VM2xMeasurementManagement.exe
[ -f "$exe" ] || dotnet build src -nologo -v q
db="/Users/Public/Documents/Belvora Torlebex/VM2XDB/Resources/Database/VM2X.sdf"
[ -f "$db" ] || { mkdir -p "$(dirname "$db")"; sqlite3 "$db" < src/Resources/Database/VM2X.sql; }
[ -x stubs/Explorer/bin/explorer ] || { dotnet build stubs/Explorer -nologo -v q; chmod +x stubs/Explorer/bin/Debug/net48/explorer.exe; ln -sf Debug/net48/explorer.exe stubs/Explorer/bin/explorer; }
# Mono's file dialogs open in ~/Desktop and refuse to save while it is missing.
mkdir -p "$HOME/Desktop"
export MONO_IOMAP=all PATH="$PWD/stubs/Explorer/bin:$PATH" MONO_HELP_VIEWER="$PWD/stubs/Explorer/bin/explorer"
exec stubs/VM2xDevice/run-with-device.sh mono "$exe" "$@"
