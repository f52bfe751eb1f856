#!/bin/bash
# Starts lorvaDex together with the stand-in board (stubs/board.sh; its options pass on, e.g.
# --modem, --tcp PORT, --state FILE) and stops the board when the program ends. The program is
# the built one in src/bin/Debug/net48 (dotnet build src/lorvaDex.vbproj).
#
#   stubs/start.sh [board.sh options]
ROOT=$(cd "$(dirname "$0")/.." && pwd)
eval "$("$ROOT/stubs/board.sh" "$@")" || exit 1
cd "$ROOT/src/bin/Debug/net48" || exit 1
LANG=it_IT.UTF-8 mono lorvaDex.exe
rc=$?
"$ROOT/stubs/board.sh" stop --run "$BOARD_RUN"
exit $rc
