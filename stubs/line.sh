#!/usr/bin/env bash
# The serial line with the board stand-in (stubs/): a socat pty pair whose program end is the link
# <folder>/<COMn>, and the board (stubs/Board, run under Mono) on its other end, <folder>/board-<COMn>.
#   stubs/line.sh start <folder> <COMn> [image-file [board options]]   the board's trace goes to
#                                                      <folder>/board-<COMn>.log; the options (e.g.
#                                                      --protocols=gaia) are passed on to Board.exe
#   stubs/line.sh stop <folder>                        stops every line started in <folder>
# Then run the program from <folder>: LD_PRELOAD="<repo>/stubs/ptyshim.so <repo>/stubs/kernel32.so" MONO_IOMAP=all mono ...
set -eo pipefail
here=$(cd "$(dirname "$0")" && pwd)
folder=$(cd "${2:?folder}" && pwd)
pids="$folder/.line.pids"
case "$1" in
start)
  com=${3:?COMn}
  board="$here/Board/bin/Debug/Board.exe"
  [ -f "$board" ] || dotnet build "$here/Board/Board.vbproj" -v q -nologo >/dev/null
  [ -f "$here/ptyshim.so" ] || gcc -shared -fPIC -Wl,-soname,Advapi32.dll -o "$here/ptyshim.so" "$here/ptyshim.c" "$here/advapi32.c" -ldl
  [ -f "$here/kernel32.so" ] || gcc -shared -fPIC -Wl,-soname,kernel32 -o "$here/kernel32.so" "$here/kernel32.c"
  rm -f "$folder/$com" "$folder/board-$com"
  socat "pty,raw,echo=0,link=$folder/$com" "pty,raw,echo=0,link=$folder/board-$com" &
  echo $! >>"$pids"
  for _ in $(seq 100); do [ -e "$folder/$com" ] && [ -e "$folder/board-$com" ] && break; sleep 0.05; done
  image=()
  [ -n "$4" ] && image=("$(cd "$(dirname "$4")" && pwd)/$(basename "$4")")
  mono "$board" "$folder/board-$com" "${image[@]}" "${@:5}" >"$folder/board-$com.log" 2>&1 &
  echo $! >>"$pids"
  echo "line $folder/$com is up (board log: $folder/board-$com.log)"
  ;;
stop)
  [ -f "$pids" ] && while read -r p; do kill "$p" 2>/dev/null || true; done <"$pids"
  rm -f "$pids"
  ;;
*)
  echo "usage: $0 start <folder> <COMn> [image-file [board options, e.g. --protocols=gaia]] | stop <folder>" >&2
  exit 2
  ;;
esac
