#!/bin/bash
# Starts the stand-in S203T/S203TA device (S203Device) behind a pseudo-terminal pair made by socat:
# the program opens $PORTA (default /dev/ttyUSB0), the device the other end.
# Uso: avvia_dispositivo.sh S203T|S203TA <indirizzo> <firmware> [--sw2 N] [--errori N] [--fasi-bc]
# Build first: dotnet build stubs/S203Device. Runs until the device ends or the script is killed.
PORTA="${PORTA:-/dev/ttyUSB0}"
LATO_DISP="/tmp/ttyS203-$(basename "$PORTA")"
EXE="$(cd "$(dirname "$0")" && pwd)/S203Device/bin/Debug/net48/S203Device.exe"

if [ ! -f "$EXE" ]; then
    echo "manca $EXE: eseguire prima dotnet build" >&2
    exit 1
fi

SOCAT=""
DISP=""
pulizia() {
    [ -n "$DISP" ] && kill "$DISP" 2>/dev/null
    [ -n "$SOCAT" ] && kill "$SOCAT" 2>/dev/null
    wait 2>/dev/null
    [ -L "$PORTA" ] && rm -f "$PORTA"
    [ -L "$LATO_DISP" ] && rm -f "$LATO_DISP"
}
trap pulizia EXIT
trap 'exit 143' TERM
trap 'exit 130' INT
trap 'exit 129' HUP

# collegamenti rimasti da un avvio precedente
[ -L "$PORTA" ] && rm -f "$PORTA"
[ -L "$LATO_DISP" ] && rm -f "$LATO_DISP"
socat pty,raw,echo=0,link="$PORTA" pty,raw,echo=0,link="$LATO_DISP" &
SOCAT=$!

# attesa dei due collegamenti (al massimo 5 s)
for i in $(seq 50); do
    [ -e "$PORTA" ] && [ -e "$LATO_DISP" ] && break
    sleep 0.1
done
if [ ! -e "$PORTA" ] || [ ! -e "$LATO_DISP" ]; then
    echo "socat non ha creato $PORTA e $LATO_DISP" >&2
    exit 1
fi

mono "$EXE" "$LATO_DISP" "$@" &
DISP=$!
wait "$DISP"
STATO=$?
DISP=""
exit $STATO
