#!/bin/bash
# Runs a command (the program) with the stand-in VM2x device (VM2xDevice.vb) attached as /dev/ttyUSB0.
#   run-with-device.sh <command> [args...]      e.g. run-with-device.sh xvfb-run -a mono VM2xMeasurementManagement.exe
#   VM2X_DEVICE_DATA=<file>   device data file (default: device.txt beside this script); its state goes to <file>.state
#   VM2X_DEVICE_DATA=none     no device: the command starts its own inside the private /dev (the tests do)
#   VM2X_DEVICE_ARGS="..."    key=value settings overriding the data file, e.g. "fwrefuse=3" or "fwstop=2 refuse=S"
# socat links a pty to the device program's stdin/stdout; the command runs with LD_PRELOAD=ptyshim.so (modem lines
# for Mono's SerialPort on a pty) in a private /dev (unshare -m, needs root) that holds null, zero, random, urandom,
# tty, ptmx, pts, shm, fd and ttyUSB0 only, so the program never probes the machine's console /dev/ttyS0.
# The device log goes to stderr. socat is stopped with SIGTERM when the command ends; its exit code is returned.
set -e
here=$(cd "$(dirname "$0")" && pwd)
shim=$here/bin/ptyshim.so
exe=$here/bin/Debug/net48/VM2xDevice.exe
data=${VM2X_DEVICE_DATA:-$here/device.txt}
[ -f "$shim" ] || { mkdir -p "$here/bin"; gcc -shared -fPIC -o "$shim" "$here/ptyshim.c" -ldl; }
[ -f "$exe" ] || dotnet build "$here/VM2xDevice.vbproj" -nologo -v q >&2

newdev=$(mktemp -d /tmp/vm2x-dev.XXXXXX)
trap 'rmdir "$newdev"' EXIT
pts=
if [ "$data" != none ]; then
    rm -f "$data.state"
    socat pty,link=/dev/ttyUSB0,raw,echo=0,mode=0666 EXEC:"mono $exe $data $VM2X_DEVICE_ARGS" &
    socat_pid=$!
    trap 'kill -TERM $socat_pid; wait $socat_pid; rmdir "$newdev"' EXIT
    for i in $(seq 100); do [ -f "$data.state" ] && [ -L /dev/ttyUSB0 ] && break; sleep 0.1; done
    pts=$(readlink /dev/ttyUSB0)
fi

set +e
unshare -m bash -c '
    set -e; t=$1; pts=$2; shift 2
    mount -t tmpfs -o mode=755 vm2xdev "$t"
    for n in null zero random urandom tty; do touch "$t/$n"; mount --bind "/dev/$n" "$t/$n"; done
    mkdir "$t/pts" "$t/shm"; ln -s pts/ptmx "$t/ptmx"
    mount --bind /dev/pts "$t/pts"
    mount -t tmpfs -o mode=1777 shm "$t/shm"
    ln -s /proc/self/fd "$t/fd"; ln -s fd/0 "$t/stdin"; ln -s fd/1 "$t/stdout"; ln -s fd/2 "$t/stderr"
    [ -z "$pts" ] || ln -s "$pts" "$t/ttyUSB0"
    mount --move "$t" /dev
    exec "$@"' vm2x "$newdev" "$pts" env LD_PRELOAD="$shim" "$@"
