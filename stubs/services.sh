#!/usr/bin/env bash
# Starts what the program needs on this machine, each only if it is not running yet:
# a serial pty pair APP_PORT <-> DEV_PORT (socat) with the device stand-in on DEV_PORT answering from
# STATE_FILE (copied from stubs/device-state.txt when missing), and the Mono config that lets
# SerialPort open a pty (export MONO_CONFIG=/tmp/zentatix-mono.config for the program too).
# Usage: bash stubs/services.sh [APP_PORT [DEV_PORT [STATE_FILE]]]
here=$(cd "$(dirname "$0")" && pwd)
APP_PORT=${1:-/dev/ttyUSB0}
DEV_PORT=${2:-/dev/ttyUSB1}
STATE_FILE=${3:-/tmp/zentatix-device.txt}
export MONO_CONFIG=/tmp/zentatix-mono.config
sed 's|<dllmap dll="MonoPosixHelper" target="$mono_libdir/libMonoPosixHelper.so" os="!windows" />|<dllmap dll="MonoPosixHelper" target="$mono_libdir/libMonoPosixHelper.so" os="!windows"><dllentry dll="libMonoPosixHelper.so" name="set_signal" target="Mono_Posix_Stdlib_BUFSIZ"/></dllmap>|' \
  /etc/mono/config > "$MONO_CONFIG"
if ! pgrep -f "link=$APP_PORT," >/dev/null; then
  socat "pty,link=$APP_PORT,raw,echo=0" "pty,link=$DEV_PORT,raw,echo=0" >/dev/null 2>&1 &
  for _ in $(seq 50); do [ -e "$APP_PORT" ] && [ -e "$DEV_PORT" ] && break; sleep 0.1; done
fi
[ -f "$STATE_FILE" ] || cp "$here/device-state.txt" "$STATE_FILE"
if ! pgrep -f "DeviceStandIn.exe $DEV_PORT " >/dev/null; then
  mono "$here/DeviceStandIn/bin/Debug/net48/DeviceStandIn.exe" "$DEV_PORT" "$STATE_FILE" >/tmp/zentatix-standin.log 2>&1 &
  sleep 1
fi
