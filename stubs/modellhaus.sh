#!/bin/bash
# Stand-in for the model houses' controller, a device that is not rebuilt here. It makes a serial
# device with socat (by default /dev/ttyUSB0, another name as the first argument), prints each
# piece of bytes that the program sends as one line of decimal numbers, and answers each piece
# with one line of text naming those bytes, which the main window's serial monitor shows.
geraet=${1:-/dev/ttyUSB0}
if [ "$2" = antworten ]; then
    export LC_ALL=C
    # A piece ends when no further byte arrives within 50 ms.
    while IFS= read -r -d '' -n 1 zeichen; do
        stueck=$(printf %d "'$zeichen")
        while IFS= read -r -d '' -n 1 -t 0.05 zeichen; do
            stueck="$stueck $(printf %d "'$zeichen")"
        done
        echo "$stueck" >&2
        printf 'Modellhaus empfing: %s\r\n' "$stueck"
    done
    exit 0
fi
# socat ends when the program closes the port, so it is started again for the next connection.
while true; do
    socat pty,raw,echo=0,link="$geraet" EXEC:"$0 $geraet antworten" || exit 1
done
