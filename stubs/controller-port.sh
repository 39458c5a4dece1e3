#!/usr/bin/env bash
# Stand-in for the controller's USB serial port, since the device cannot be had here: builds the
# controller stand-in (stubs/ControllerStandIn) when needed, serves it on /dev/ttyUSB9 through
# socat, runs the given command beside it, and stops socat after it.
# Usage: bash stubs/controller-port.sh COMMAND [ARGS...]
# CONTROLLER_FLASH and CONTROLLER_LEVELS name the stand-in's flash and levels files (by default
# flash.txt and levels.txt beside this script); CONTROLLER_FW and CONTROLLER_MDC set the versions
# in its info line (105 and 3 by default).
set -u
here=$(cd "$(dirname "$0")" && pwd)
exe=$here/ControllerStandIn/bin/Debug/net48/ControllerStandIn.exe
if [ ! -f "$exe" ] || [ -n "$(find "$here/ControllerStandIn" -maxdepth 1 -name '*.vb*' -newer "$exe")" ]; then
  dotnet build -nologo -v q "$here/ControllerStandIn" >&2 || exit 1
fi
export CONTROLLER_FLASH=${CONTROLLER_FLASH:-$here/flash.txt}
export CONTROLLER_LEVELS=${CONTROLLER_LEVELS:-$here/levels.txt}
export CONTROLLER_FW=${CONTROLLER_FW:-105} CONTROLLER_MDC=${CONTROLLER_MDC:-3}
[ -f "$CONTROLLER_LEVELS" ] || echo '0|0|0|0|0|0|0' > "$CONTROLLER_LEVELS"
# Mono 6.8's SerialPort.Open sets DTR and RTS, which a pseudo-terminal refuses: in this copy of
# Mono's config that call answers success on a terminal.
export MONO_CONFIG=$(mktemp)
sed '/<dllmap dll="MonoPosixHelper" target=/i <dllmap dll="MonoPosixHelper"><dllentry dll="libc.so.6" name="set_signal" target="isatty"/></dllmap>' \
  /etc/mono/config > "$MONO_CONFIG"
rm -f /dev/ttyUSB9
socat PTY,link=/dev/ttyUSB9,raw,echo=0 EXEC:"mono $exe --fw $CONTROLLER_FW --mdc $CONTROLLER_MDC --flash $CONTROLLER_FLASH --levels $CONTROLLER_LEVELS" &
socat_pid=$!
for _ in $(seq 50); do [ -e /dev/ttyUSB9 ] && break; sleep 0.1; done
"$@"
rc=$?
kill "$socat_pid"
wait "$socat_pid" 2>/dev/null
rm -f "$MONO_CONFIG"
exit $rc
