#!/usr/bin/env bash
# Starts the program with the card programmer stand-in (stubs/ScrAlb) on a serial line.
#
#   stubs/run.sh
#
# Builds the program and the stand-in, links a pseudo-terminal as
# COM5 (PORT=COMn picks another) in the program's folder (src/bin/Debug/net48), starts the
# stand-in at its far end and runs `mono TORVITIA.exe` there; both stop when the program exits.
# In the program, pick the port in the programmer settings (frmSerial).
#
# The card folder is card/ beside TORVITIA.exe (CARD_DIR=... picks another):
#   card/card.txt      the card on the programmer: one 8-hex-digit word per line, line = word
#                      index, word 32 = the card serial. Written cards are kept there.
#   card/blank.txt     a blank card (type 0), made at the first start.
#   card/passages.txt  passages stored in the door control unit, one a line:
#                      yyyy-MM-dd HH:mm:ss TYPE SERIAL   (e.g. 2024-05-01 10:15:00 1 A1B2C3D4)
#   card/ScrAlb.log    what the programmer received and answered.
# Put a card on the programmer:   cp card/blank.txt card/card.txt   (or any saved card file)
# Take it away:                   rm card/card.txt
# Keep a written card for later:  mv card/card.txt card/room101.txt
set -euo pipefail

root="$(cd "$(dirname "$0")/.." && pwd)"
out="$root/src/bin/Debug/net48"
port="${PORT:-COM5}"
cards="${CARD_DIR:-$out/card}"
dev="$root/stubs/ScrAlb/bin/Debug/net48/ScrAlb.exe"

# Builds what changed; the build also makes the database when it is not there.
dotnet build "$root/src" -nologo -v q
dotnet build "$root/stubs/ScrAlb" -nologo -v q

mkdir -p "$cards"
if [ ! -f "$cards/blank.txt" ]; then
  for i in $(seq 0 35); do
    if [ "$i" = 32 ]; then printf '%08X\n' $(( (RANDOM << 17) ^ (RANDOM << 2) ^ RANDOM )); else echo 00000000; fi
  done > "$cards/blank.txt"
fi

tmp="$(mktemp -d)"
pids=()
cleanup() {
  for p in "${pids[@]}"; do kill "$p" 2>/dev/null || true; done
  rm -rf "$tmp"
}
trap cleanup EXIT
trap 'exit 1' INT TERM HUP

"$root/stubs/monoconfig.sh" "$tmp/mono.config"

rm -f "$out/$port"
socat "pty,raw,echo=0,link=$out/$port" "pty,raw,echo=0,link=$tmp/scralb" &
pids+=($!)
for _ in $(seq 50); do [ -e "$out/$port" ] && [ -e "$tmp/scralb" ] && break; sleep 0.1; done

mono "$dev" "$tmp/scralb" "$cards/card.txt" "$cards/passages.txt" > "$cards/ScrAlb.log" 2>&1 &
pids+=($!)

cd "$out"
MONO_IOMAP=all MONO_CONFIG="$tmp/mono.config" mono TORVITIA.exe "$@"
