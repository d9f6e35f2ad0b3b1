#!/usr/bin/env bash
# Starts the program on the display, with the browser stand-in on PATH, and the device
# stand-in on 127.0.0.1:60000 in this terminal: lines typed here go to the program.
set -e
cd "$(dirname "$0")"
dotnet build WindowsApplication1.slnx
export PATH="$PWD/stubs/Browser/bin/Debug/net48:$PATH"
mono src/bin/Debug/net48/WindowsApplication1.exe &
exec mono stubs/Device/bin/Debug/net48/Device.exe stubs/Device/status.txt "$@"
