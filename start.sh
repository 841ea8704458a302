#!/usr/bin/env bash
# Builds the program and the stand-ins in stubs/, starts the stand-in radio on PORT with its memory
# in MEMORY-FILE, then the program under Mono; stops the radio when the program exits.
# Usage: ./start.sh [MEMORY-FILE, default ./radio.mem] [PORT, default /dev/ttyUSB0]
set -euo pipefail
cd "$(dirname "$0")"
mem=${1:-radio.mem} port=${2:-/dev/ttyUSB0}
dotnet build src/TH1.vbproj -nologo -v q
dotnet build stubs/radio/Radio.vbproj -nologo -v q
mkdir -p stubs/bin && gcc -shared -fPIC -o stubs/bin/modemlines.so stubs/modemlines.c -ldl
rm -f "$port"
mono stubs/radio/bin/Debug/net48/Radio.exe "$mem" "$port" &
radio=$!
trap 'kill $radio; wait $radio' EXIT
while [ ! -L "$port" ]; do kill -0 $radio; sleep 0.2; done
LD_PRELOAD=$PWD/stubs/bin/modemlines.so MONO_IOMAP=all mono src/bin/Debug/net48/TH1.exe
