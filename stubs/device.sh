#!/usr/bin/env bash
# Starts the stand-in device (the controller can't be had here) on a socat pty pair.
#
# Usage: stubs/device.sh [DIR [SEED]]
#   DIR   where the links and files go (default: a new temp dir)
#   SEED  seed file, address=value lines (default: stubs/device-seed.txt)
# Prints the program side's pty link (DIR/hem-port) on stdout; point the program's port there
# and run it with MONO_CONFIG=stubs/mono-pty.config.
# Files in DIR: hem-dev (device side link), hem-port (program side link),
#   hem-state.txt (register/coil state after each write), hem-state.txt.poke (optional pokes),
#   hem.pids (device PID, then socat PID), device.log, socat.log.
# Stop: kill $(cat DIR/hem.pids)
# Needs a build first: dotnet build stubs/Device/Device.vbproj
set -e
here=$(cd "$(dirname "$0")" && pwd)
dir=${1:-$(mktemp -d)}
mkdir -p "$dir"
dir=$(cd "$dir" && pwd)
seed=${2:-$here/device-seed.txt}
exe=$here/Device/bin/Debug/net48/Device.exe
a=$dir/hem-dev
b=$dir/hem-port
[ -f "$exe" ] || { echo "device.sh: $exe missing; build stubs/Device/Device.vbproj first" >&2; exit 1; }
[ -f "$seed" ] || { echo "device.sh: seed file $seed missing" >&2; exit 1; }

socat -d -d pty,raw,echo=0,link="$a" pty,raw,echo=0,link="$b" </dev/null >"$dir/socat.log" 2>&1 &
socat_pid=$!
for i in $(seq 50); do
    [ -e "$a" ] && [ -e "$b" ] && break
    sleep 0.1
done
[ -e "$a" ] && [ -e "$b" ] || { kill "$socat_pid"; echo "device.sh: socat made no links" >&2; exit 1; }

mono "$exe" "$a" "$seed" "$dir/hem-state.txt" </dev/null >"$dir/device.log" 2>&1 &
dev_pid=$!
printf '%s\n%s\n' "$dev_pid" "$socat_pid" >"$dir/hem.pids"

# Wait until the device has opened its side of the pty.
for i in $(seq 100); do
    grep -q '^ready' "$dir/device.log" 2>/dev/null && break
    kill -0 "$dev_pid" 2>/dev/null || break
    sleep 0.1
done
grep -q '^ready' "$dir/device.log" || { kill "$dev_pid" "$socat_pid" 2>/dev/null; echo "device.sh: device did not start, see $dir/device.log" >&2; exit 1; }
echo "$b"
