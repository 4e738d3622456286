#!/usr/bin/env bash
# Stand-in for the tank level controller, a device that can't be had here. socat makes a
# pseudo-terminal pair: PORT (a name that Mono lists, such as /dev/ttyUSB0) for the program, and
# the controller's end. Each "level setpoint" line on standard input is sent to PORT as the
# controller's frame: '$', then the level byte, then the set-point byte.
# A COMMAND given after PORT is started beside it with ptyioctl.so preloaded, so that Mono can
# open the pseudo-terminal; when the input ends, the stand-in waits for that command.
# Usage: controller.sh PORT [COMMAND...]
set -eu
here=$(cd "$(dirname "$0")" && pwd)
port=$1
shift
export CONTROLLER_PORT=$port CONTROLLER_END=/tmp/$(basename "$port").controller
gcc -shared -fPIC -o "$here/ptyioctl.so" "$here/ptyioctl.c" -ldl
socat PTY,link="$port",raw,echo=0 PTY,link="$CONTROLLER_END",raw,echo=0 &
trap "kill $!" EXIT
while [ ! -e "$port" ] || [ ! -e "$CONTROLLER_END" ]; do sleep 0.1; done
if [ $# -gt 0 ]; then
    LD_PRELOAD="$here/ptyioctl.so" "$@" &
    command_pid=$!
fi
while read -r level setpoint; do
    printf "\$\\$(printf %o "$level")\\$(printf %o "$setpoint")"
done > "$CONTROLLER_END"
[ -z "${command_pid-}" ] || wait "$command_pid"
