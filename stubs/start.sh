#!/usr/bin/env bash
# Starts the whole bench on this machine: the two socat pty pairs that stand in for the serial
# cables (the program's ends are /dev/ttyUSB0 for the controller and /dev/ttyUSB1 for the torque
# meter), the program itself through stubs/Host under Xvfb (display :99), and the bench stand-in
# in the foreground: type `fasten 12.34` to make the tool fasten, `quit` to stop everything.
# Usage: bash stubs/start.sh [meter model, default KTM-1000]
set -euo pipefail
root=$(cd "$(dirname "$0")/.." && pwd)
cd "$root"
dotnet build stubs/Host/Host.vbproj -nologo -v q >/dev/null
dotnet build stubs/Bench/Bench.vbproj -nologo -v q >/dev/null
gcc -shared -fPIC -o stubs/shim/modemshim.so stubs/shim/modemshim.c -ldl
export LD_PRELOAD=$root/stubs/shim/modemshim.so MONO_IOMAP=all
pids=()
trap 'kill "${pids[@]}" 2>/dev/null || true' EXIT
socat pty,raw,echo=0,link=/dev/ttyUSB0 pty,raw,echo=0,link=/tmp/tas-bench-ctl & pids+=($!)
socat pty,raw,echo=0,link=/dev/ttyUSB1 pty,raw,echo=0,link=/tmp/tas-bench-meter & pids+=($!)
for _ in $(seq 50); do [ -e /tmp/tas-bench-ctl ] && [ -e /tmp/tas-bench-meter ] && break; sleep 0.1; done
bin=$root/stubs/Host/bin/Debug/net48
# Xvfb and the program are started (and so stopped) one by one: xvfb-run, once killed, leaves both running.
Xvfb :99 -screen 0 1600x1300x24 -ac -nolisten tcp & pids+=($!)
for _ in $(seq 50); do [ -e /tmp/.X11-unix/X99 ] && break; sleep 0.1; done
(cd "$bin" && DISPLAY=:99 SERIAL_READ_NOWAIT=1 exec mono TASNE.Host.exe) & pids+=($!)
echo "program started on display :99 (screenshot: DISPLAY=:99 import -window root shot.png)"
mono stubs/Bench/bin/Debug/net48/Bench.exe /tmp/tas-bench-ctl /tmp/tas-bench-meter "${1:-KTM-1000}"
