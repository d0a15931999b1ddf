#!/usr/bin/env bash
# Stand-in for one home-cockpit hardware card (see README): a pair of pseudo-terminals joined by
# socat. The program opens PORT (set it as the card's port in Tools > Port); the card's end is
# PORT.card: read the codes the program sends with `cat PORT.card`, send a code to the program
# with `printf 'GL1\n' > PORT.card`. Runs until stopped.
# Usage: stubs/card/card.sh PORT
set -eu
port=${1:?usage: card.sh PORT}
exec socat "pty,raw,echo=0,link=$port" "pty,raw,echo=0,link=$port.card"
