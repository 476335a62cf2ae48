#!/bin/sh
# Stand-in for the energy monitor on its serial cable: a pseudo-terminal linked as PORT
# (default /dev/ttyUSB0, a name that the program lists), which passes to the program what
# it is given, standard input or FILE (followed as it grows, like tail -f), as the
# monitor's output. It stays up until it is stopped. Needs socat, and root for /dev.
# Usage: stubs/monitor.sh [PORT] [FILE]
port=${1:-/dev/ttyUSB0}
if [ -n "$2" ]; then source="OPEN:$2,ignoreeof"; else source=STDIN; fi
exec socat -u "$source" "pty,link=$port,raw,echo=0"
