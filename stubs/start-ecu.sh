#!/bin/bash
# start-ecu.sh -- starts the ECU STAND-IN (a test double for the AWD ECU device, not the real thing).
# Builds stubs/ptyioctl.so and stubs/EcuStandIn if they are missing or older than their sources,
# links a pty pair with socat, program side /dev/ttyUSB0 (so My.Computer.Ports.SerialPortNames
# lists it) <-> stand-in side /tmp/ecu, and runs the stand-in on /tmp/ecu until Ctrl-C / TERM.
# All arguments go to the stand-in (see EcuStandIn/EcuStandIn.vb):
#   --type N  --fw R.V[.T[.X]]  --serial N  --boot R.V  --hw P.H  --monitor FILE  --memory FILE
#   --bad-byte[=N]  -v
# Mono's SerialPort cannot open a pty without the preload, so start the program (or any Mono
# program that opens /dev/ttyUSB0) from the repository root with:
#   LD_PRELOAD=$PWD/stubs/ptyioctl.so mono src/bin/Debug/net48/ECUControlTool.exe
# ECU_PORT and ECU_PTY override /dev/ttyUSB0 and /tmp/ecu.
set -e
here=$(cd "$(dirname "$0")" && pwd)
port=${ECU_PORT:-/dev/ttyUSB0}; pty=${ECU_PTY:-/tmp/ecu}
so=$here/ptyioctl.so; exe=$here/EcuStandIn/bin/EcuStandIn.exe
[ "$so" -nt "$here/ptyioctl.c" ] || gcc -shared -fPIC -O2 -o "$so" "$here/ptyioctl.c" -ldl
[ "$exe" -nt "$here/EcuStandIn/EcuStandIn.vb" ] ||
    dotnet build -nologo -v q -c Release -o "$here/EcuStandIn/bin" "$here/EcuStandIn/EcuStandIn.vbproj" >&2
if [ -e "$port" ] || [ -e "$pty" ]; then echo "$port or $pty exists: is a stand-in running already?" >&2; exit 1; fi
socat pty,raw,echo=0,link="$port" pty,raw,echo=0,link="$pty" & socat_pid=$!
for _ in $(seq 50); do [ -e "$port" ] && [ -e "$pty" ] && break; sleep 0.1; done
echo "ECU stand-in: program side $port, stand-in side $pty"
echo "start the program with: LD_PRELOAD=$so mono src/bin/Debug/net48/ECUControlTool.exe"
mono "$exe" "$pty" "$@" & ecu_pid=$!
trap 'kill $ecu_pid $socat_pid 2>/dev/null' EXIT
trap 'exit 130' INT TERM
wait $ecu_pid
