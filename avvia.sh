#!/usr/bin/env bash
# Starts Decoder RF under mono (on Xvfb where there is no display) with the stand-ins of stubs/:
# the RF receiver on COM1, or on the port named, sends each line typed here to the program.
set -e
cd "$(dirname "$0")"
dotnet build src -v q -nologo
cd src/bin/Debug/net48
gcc -shared -fPIC -o linee_modem.so ../../../../stubs/linee_modem.c -ldl
[ -n "$DISPLAY" ] || schermo="xvfb-run -a"
$schermo env LD_PRELOAD="$PWD/linee_modem.so" mono DecoderRF.exe &
bash ../../../../stubs/ricevitore.sh "${1:-COM1}"
wait
