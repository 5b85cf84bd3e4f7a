#!/usr/bin/env bash
# Builds Decoder RF and its tests and runs them under mono on Xvfb, with the stand-ins of stubs/.
set -e
cd "$(dirname "$0")"
dotnet build -v q -nologo
cd bin/Debug/net48
gcc -shared -fPIC -o linee_modem.so ../../../../stubs/linee_modem.c -ldl
xvfb-run -a env LD_PRELOAD="$PWD/linee_modem.so" mono xunit.console.exe DecoderRF.Tests.dll -parallel none
