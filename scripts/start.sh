#!/usr/bin/env bash
# Builds the program, starts the services it uses and runs it, under Xvfb when there is no display.
set -e
cd "$(dirname "$0")/.."
dotnet build -nologo -v q src/Machines.vbproj
bash scripts/services.sh
cd src/bin/Debug/net48
if [ -n "$DISPLAY" ]; then
  MONO_IOMAP=all exec mono Machines.exe "$@"
else
  exec xvfb-run -a env MONO_IOMAP=all mono Machines.exe "$@"
fi
