#!/usr/bin/env bash
# Builds every part into out/ (the shell's layout) and runs every test project under Mono and Xvfb.
set -eo pipefail
cd "$(dirname "$0")"
dotnet build Suite.slnx -v q -nologo
# Preloaded into the test runner: the serial line's modem-ioctl shim for ptys (stubs/ptyshim.c) and
# the empty-registry stand-in for Advapi32.dll (stubs/advapi32.c); in a library of its own (one
# soname a library), the kernel32 calls of WinGaia's licence check (stubs/kernel32.c).
gcc -shared -fPIC -Wl,-soname,Advapi32.dll -o stubs/ptyshim.so stubs/ptyshim.c stubs/advapi32.c -ldl
gcc -shared -fPIC -Wl,-soname,kernel32 -o stubs/kernel32.so stubs/kernel32.c
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
log=$(mktemp)
status=0
# One X server for the whole run, on a display number it picks itself.
dfile=$(mktemp)
Xvfb -displayfd 9 -screen 0 1280x1024x24 -nolisten tcp 9>"$dfile" 2>/dev/null &
xvfb=$!
trap 'kill $xvfb 2>/dev/null' EXIT
for i in $(seq 100); do [ -s "$dfile" ] && break; sleep 0.1; done
export DISPLAY=:$(cat "$dfile")
rm -f "$dfile"
# One runner a test project, in a session of its own: a program's End or a hang ends only that
# project's run, and whatever it left running (a serial line, a child program) is stopped with it.
for dll in tests/*/bin/Debug/*.Tests.dll; do
  one=$(mktemp)
  MONO_IOMAP=all LD_PRELOAD="$PWD/stubs/ptyshim.so $PWD/stubs/kernel32.so" setsid timeout 1200 \
    mono "$runner" "$dll" -parallel none -noshadow > "$one" 2>&1 &
  pid=$!
  wait $pid || status=1
  kill -- -$pid 2>/dev/null || true
  if ! grep -q " Total:" "$one"; then
    echo "   $(basename "$dll" .dll)  Total: 1, Errors: 1, Failed: 0, Skipped: 0 (the runner ended before its summary)" >> "$one"
    status=1
  fi
  cat "$one" | tee -a "$log"
  rm -f "$one"
done
awk '/ Total:/ { gsub(",", ""); for (i = 1; i < NF; i++) { if ($i == "Total:") t += $(i+1); if ($i == "Errors:") e += $(i+1); if ($i == "Failed:") f += $(i+1); if ($i == "Skipped:") s += $(i+1) } }
     END { print (t - e - f - s) " passed, " (e + f) " failed, " s " skipped" }' "$log"
rm -f "$log"
exit $status
