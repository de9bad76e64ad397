#!/bin/sh
# Stands in for the serial cable to the controller: a socat pty pair, the program's end linked as $PORT, controller.py on the other.
# Usage: stubs/Controller/start.sh [--model 8150|8130|8110A|8120A|8110B|8120B] [--ucode N] [-v] &   (PORT=/dev/ttyUSB1 for another name)
cd "$(dirname "$0")" || exit 1
D=$(pwd)
PORT=${PORT:-/dev/ttyUSB0}
[ -f ptymodem.so ] || gcc -shared -fPIC -O2 -o ptymodem.so ptymodem.c -ldl || exit 1
A="$*"
socat pty,raw,echo=0,link="$PORT" EXEC:"python3 $D/controller.py${A:+ $A}" &
pid=$!
trap 'kill $pid 2>/dev/null; wait $pid' EXIT
trap 'exit 0' INT TERM
echo "controller on $PORT (Init.ini 端口=$PORT), socat pid $pid; start the program with LD_PRELOAD=$D/ptymodem.so"
wait $pid
