#!/usr/bin/env bash
# Stand-in for the microcontroller at the far end of the Bluetooth serial link (stubs/).
# Makes a pseudo-terminal at the path it is given and prints every byte that reaches it.
# Usage: stubs/microcontroller.sh /tmp/gamekeypad-tty
exec socat -u "pty,link=$1,rawer" STDOUT
