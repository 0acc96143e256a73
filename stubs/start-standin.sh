#!/bin/bash
# Stand-in, not part of the product: puts a stand-in motor controller on a serial line.
# Builds the LD_PRELOAD shim (bin/ptyshim.so, for the setup program's process) and the stand-in,
# links one end of a pty pair (socat) at PORT, a name Mono lists as a serial port, starts the
# stand-in on the other end for the given motor addresses, leaves both running and prints PORT.
# Usage: stubs/start-standin.sh [PORT [ADDRESS ...]]   default: /dev/ttyUSB40, motors 1 and A
#        stubs/start-standin.sh --build                  only build the shim and the stand-in
#        stubs/start-standin.sh --stop [PORT]            stop the stand-in on PORT
set -e
here="$(cd "$(dirname "$0")" && pwd)"
mkdir -p "$here/bin"
[ "$here/bin/ptyshim.so" -nt "$here/ptyshim.c" ] || gcc -shared -fPIC -O2 -o "$here/bin/ptyshim.so" "$here/ptyshim.c" -ldl
exe="$here/MotorController/bin/Debug/net48/MotorController.exe"
[ "$exe" -nt "$here/MotorController/MotorController.vb" ] || dotnet build -v q -nologo "$here/MotorController/MotorController.vbproj" >&2
[ "$1" = "--build" ] && exit 0
stop=; [ "$1" = "--stop" ] && { stop=1; shift; }
port="${1:-/dev/ttyUSB40}"; [ $# -gt 0 ] && shift
name="$(basename "$port")"; pids="/tmp/ncmotor-$name.pids"; device="/tmp/ncmotor-$name"
[ -f "$pids" ] && kill $(cat "$pids") 2>/dev/null || true
rm -f "$pids" "$port" "$device"
[ -n "$stop" ] && exit 0
setsid socat pty,rawer,link="$port" pty,rawer,link="$device" </dev/null >/dev/null 2>&1 & echo $! > "$pids"
for i in $(seq 50); do [ -e "$port" ] && [ -e "$device" ] && break; sleep 0.1; done
setsid mono "$exe" "$device" "$@" </dev/null >/dev/null 2>&1 & echo $! >> "$pids"
echo "$port"
