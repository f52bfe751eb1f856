#!/bin/bash
# Stand-in for the controller board's installation (stubs/): builds the stand-in board
# (stubs/Board) and the USB-serial adapter shim (stubs/ptyshim.c), makes a run folder, writes the
# registry keys src/GetUSBT.vb looks the adapters up with (silabser = the board's USB port, FTSER2K
# = the GSM modem), starts the board on a pseudo-terminal, and prints the environment lorvaDex
# needs as export lines (also written to RUN/env.sh).
#
#   eval "$(stubs/board.sh [--run DIR] [--state FILE] [--tcp PORT] [--modem] [--no-usb] [--log])"
#   stubs/board.sh stop [--run DIR]      (stops the boards it started, removes the adapter keys)
#
#   --run DIR     run folder (default $BOARD_RUN or /tmp/lorvadex-board)
#   --state FILE  starting image (default stubs/Board/board.xml)
#   --tcp PORT    the board also listens on 127.0.0.1:PORT (internet path)
#   --modem       a second board behind a Hayes AT modem front-end on RUN/ttyM (FTSER2K key)
#   --no-usb      no board on RUN/ttyA (silabser key)
#   --log         frame trace in RUN/board-usb.log / RUN/board-modem.log
set -e
ROOT=$(cd "$(dirname "$0")/.." && pwd)
RUN=${BOARD_RUN:-/tmp/lorvadex-board}
STATE=$ROOT/stubs/Board/board.xml
ACTION=start TCP= MODEM= USB=1 LOG=
while [ $# -gt 0 ]; do
  case "$1" in
    start|stop) ACTION=$1 ;;
    --run) RUN=$2; shift ;;
    --state) STATE=$2; shift ;;
    --tcp) TCP=$2; shift ;;
    --modem) MODEM=1 ;;
    --no-usb) USB= ;;
    --log) LOG=--log ;;
    *) echo "board.sh: unknown option $1" >&2; exit 2 ;;
  esac
  shift
done
mkdir -p "$RUN"
RUN=$(cd "$RUN" && pwd)

stop_board() {  # the boards this script started in RUN, waiting until they are gone
  local f pid
  for f in "$RUN"/board-*.pid; do
    [ -f "$f" ] || continue
    pid=$(cat "$f")
    kill "$pid" 2>/dev/null || true
    for _ in $(seq 50); do kill -0 "$pid" 2>/dev/null || break; sleep 0.1; done
    rm -f "$f"
  done
}
if [ "$ACTION" = stop ]; then  # also unplug the adapters (a fresh process finds no port)
  stop_board
  rm -rf "$RUN/reg/LocalMachine/system/currentcontrolset/services"
  exit 0
fi
stop_board

# Build the board and the shim when missing or older than their sources.
EXE=$ROOT/stubs/Board/bin/Debug/net48/Board.exe
if [ ! -f "$EXE" ] || [ -n "$(find "$ROOT/stubs/Board" -maxdepth 1 -newer "$EXE" \( -name '*.vb' -o -name '*.vbproj' \))" ]; then
  dotnet build "$ROOT/stubs/Board/Board.vbproj" -c Debug -nologo -v q >&2
fi
if [ ! -f "$RUN/ptyshim.so" ] || [ "$ROOT/stubs/ptyshim.c" -nt "$RUN/ptyshim.so" ]; then
  gcc -shared -fPIC -o "$RUN/ptyshim.so" "$ROOT/stubs/ptyshim.c" -ldl
fi

# Registry keys read by GetUSBT.GetUSBd, in Mono's registry format (MONO_REGISTRY_PATH).
REG=$RUN/reg
LM=$REG/LocalMachine/system/currentcontrolset
reg_port() { # driver, device instance, port (Mono keeps key folders lower-cased)
  local drv inst_dir
  drv=$(echo "$1" | tr 'A-Z' 'a-z')
  inst_dir=$(echo "$2" | tr 'A-Z\\' 'a-z/')
  mkdir -p "$LM/services/$drv/enum" "$LM/enum/$inst_dir/device parameters"
  printf '<values>\n<value name="Count" type="int">1</value>\n<value name="0" type="string">%s</value>\n</values>\n' \
    "$(echo "$2" | sed 's/&/\&amp;/g')" > "$LM/services/$drv/enum/values.xml"
  printf '<values>\n<value name="PortName" type="string">%s</value>\n</values>\n' "$3" \
    > "$LM/enum/$inst_dir/device parameters/values.xml"
}
rm -rf "$REG"
echo 0 > "$RUN/cd"
echo 1 > "$RUN/dtr"

start_board() { # name, pty, board options
  local name=$1 tty=$2 args; shift 2
  args=$(echo "--stdio --state $STATE --cd-file $RUN/cd --dtr-file $RUN/dtr $LOG $*" | tr -s ' ' | sed 's/ $//')
  rm -f "$tty"
  TERM=dumb setsid socat pty,raw,echo=0,link="$tty" EXEC:"mono $EXE $args" \
    </dev/null >"$RUN/board-$name.log" 2>&1 &
  echo $! > "$RUN/board-$name.pid"
  for _ in $(seq 50); do [ -e "$tty" ] && break; sleep 0.1; done
  [ -e "$tty" ] || { echo "board.sh: $tty did not appear" >&2; exit 1; }
}
if [ -n "$USB" ]; then
  reg_port silabser 'USB\VID_10C4&PID_EA60\0001' "$RUN/ttyA"
  start_board usb "$RUN/ttyA" ${TCP:+--tcp $TCP}
elif [ -n "$TCP" ]; then
  TERM=dumb setsid mono "$EXE" --tcp "$TCP" --state "$STATE" $LOG </dev/null >"$RUN/board-tcp.log" 2>&1 &
  echo $! > "$RUN/board-tcp.pid"
fi
if [ -n "$MODEM" ]; then
  reg_port FTSER2K 'USB\VID_0403&PID_6001\0002' "$RUN/ttyM"
  start_board modem "$RUN/ttyM" --modem
fi
if [ -n "$TCP" ]; then  # wait for the listener
  for _ in $(seq 50); do (exec 3<>"/dev/tcp/127.0.0.1/$TCP") 2>/dev/null && break; sleep 0.1; done
fi

cat > "$RUN/env.sh" <<EOF
export MONO_IOMAP=all
export MONO_REGISTRY_PATH=$REG
export LD_PRELOAD=$RUN/ptyshim.so
export PTYSHIM_CD=$RUN/cd
export PTYSHIM_DTR=$RUN/dtr
export BOARD_RUN=$RUN
EOF
cat "$RUN/env.sh"
