#!/usr/bin/env bash
# Builds the program, the stand-in radio and the tests, then runs the tests under Mono with a display.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/TH1.Tests.vbproj -nologo -v q
dotnet build stubs/radio/Radio.vbproj -nologo -v q
mkdir -p stubs/bin && gcc -shared -fPIC -o stubs/bin/modemlines.so stubs/modemlines.c -ldl
export LD_PRELOAD=$PWD/stubs/bin/modemlines.so
export MONO_IOMAP=all
runner=$(ls -d "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/nunit.consolerunner/3.16.3/tools)/nunit3-console.exe
xvfb-run -a mono "$runner" tests/bin/Debug/net48/TH1.Tests.dll --noresult --workers=0 "$@"
