#!/usr/bin/env bash
# Starts the controller stand-in (stubs/ModbusSlave, joined by socat to the pseudo-terminal
# /tmp/ttyITC) and the program connected to it through its own "Portname" setting, under Mono
# with the serial-line shim stubs/ptyshim.so; under Xvfb where there is no desktop.
# Start values of the stand-in's registers may be given as arguments, REG=VALUE (hex=decimal).
set -eu
cd "$(dirname "$0")/.."
gcc -shared -fPIC -o stubs/ptyshim.so stubs/ptyshim.c -ldl
dotnet build src -v q -nologo
dotnet build stubs/ModbusSlave -v q -nologo
port=/tmp/ttyITC
values=${*:-2D=2 2E=17 28=256 2A=3 30=10 31=20 32=30 33=40 34=50 3D=23 3E=27 3F=1000 40=1100 41=1200 42=1300 43=55 44=5 45=5}
socat pty,raw,echo=0,link=$port "EXEC:mono $PWD/stubs/ModbusSlave/bin/Debug/net48/ModbusSlave.exe $values" &
controller=$!
trap 'kill $controller' EXIT
while [ ! -e $port ]; do sleep 0.1; done
csharp -r:Microsoft.VisualBasic -e "Microsoft.VisualBasic.Interaction.SaveSetting(\"IT-Cooling\", \"Startup\", \"Portname\", \"$port\");"
shim=$PWD/stubs/ptyshim.so
cd src/bin/Debug/net48
run=(env LD_PRELOAD=$shim MONO_IOMAP=all mono ITSolrirel.exe)
if [ -n "${DISPLAY:-}" ]; then "${run[@]}"; else xvfb-run -a -s "-screen 0 1280x1024x24" "${run[@]}"; fi
