#!/usr/bin/env bash
# The board's stand-in: the board is a device and is not rebuilt. This builds the Modbus RTU slave in
# this folder (Board.vb) and the library that lets Mono open a pty as a serial port (ptyioctl.c), and
# starts the slave on a pty that socat links as /dev/ttyUSB<n>, where the wizard's port lists find it.
#   board.sh build                                   builds what is missing, into stubs/bin
#   board.sh start <n> <address> <firmware> <input>  starts a board on /dev/ttyUSB<n>
#   board.sh stop <n>                                stops it
# The program that opens the port runs with LD_PRELOAD=stubs/bin/ptyioctl.so.
set -euo pipefail
here="$(cd "$(dirname "$0")" && pwd)"
out="$here/bin"
build() {
    mkdir -p "$out"
    [ -e "$out/ptyioctl.so" ] || gcc -shared -fPIC -o "$out/ptyioctl.so" "$here/ptyioctl.c" -ldl
    [ -e "$out/Board.exe" ] || dotnet build -nologo -v q -o "$out" "$here/Board.vbproj" >/dev/null
}
case "$1" in
build)
    build
    ;;
start)
    build
    socat PTY,link=/dev/ttyUSB$2,raw,echo=0 EXEC:"mono $out/Board.exe $3 $4 $5" </dev/null >/dev/null 2>&1 &
    echo $! >"$out/ttyUSB$2.pid"
    while [ ! -e /dev/ttyUSB$2 ]; do sleep 0.05; done
    ;;
stop)
    kill "$(cat "$out/ttyUSB$2.pid")"
    rm "$out/ttyUSB$2.pid"
    while [ -e /dev/ttyUSB$2 ]; do sleep 0.05; done
    ;;
esac
