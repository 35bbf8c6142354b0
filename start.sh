#!/usr/bin/env bash
# Builds and starts autoscanner under Mono (with Xvfb where there is no display) behind the
# stand-ins of stubs/: the ELM327 interface on a pty made by socat, answering from the file CAR
# (stubs/elm327/samochod.txt unless set), the modem-line shim and the serial event launcher.
# Prints the port to type into the Połącz dialog.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build stubs/launcher/launcher.vbproj -nologo -v q
dotnet build stubs/elm327/elm327.vbproj -nologo -v q
mkdir -p build
gcc -shared -fPIC -o build/modemlines.so stubs/modemlines.c -ldl
rm -f build/elm327
socat PTY,link=build/elm327,raw,echo=0 EXEC:"mono stubs/elm327/bin/Debug/net48/elm327.exe ${CAR:-stubs/elm327/samochod.txt}" &
socat=$!
trap 'kill $socat 2>/dev/null' EXIT
while [ ! -e build/elm327 ]; do sleep 0.1; done
echo "Port for the Połącz dialog: $PWD/build/elm327"
[ -n "${DISPLAY:-}" ] || set -- xvfb-run -a -s '-noreset -screen 0 1024x768x24'
LD_PRELOAD=$PWD/build/modemlines.so "$@" mono stubs/launcher/bin/Debug/net48/launcher.exe
