#!/usr/bin/env bash
# One entry point: ./build.sh [build|test|valmelix]
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
CONF=${CONF:-Debug}

build() { dotnet build VALMELIX.sln -c "$CONF" -nologo -v q -clp:ErrorsOnly; }

# Runs one test assembly with xunit's console runner under Mono, its output into the file given.
# The programs read and write their files beside the running executable (Application.StartupPath), so each
# run gets a fresh copy of the test's output folder, with the runner in it, beside that folder (the tests find the
# stand-ins above it). The runner makes no app domain and takes the assembly's configuration: Mono's web requests
# leave timers due for minutes, and Mono's unload of a domain can spin forever on them, as its exit can break on
# them. So the totals come before any of that, and a runner still there a minute after them is stopped.
runner() {
  local out dir pid t=0; out=$(dirname "$1"); dir=$(mktemp -d -p "$out/..")
  cp -r "$out"/. ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/*.{dll,exe} "$dir"
  cp "$1.config" "$dir/xunit.console.exe.config"
  mono "$dir/xunit.console.exe" "$dir/${1##*/}" -noshadow -parallel none -appdomains denied >"$2" 2>&1 & pid=$!
  while kill -0 $pid 2>/dev/null; do
    grep -q "TEST EXECUTION SUMMARY" "$2" && t=$((t + 1)); [ $t -lt 60 ] || kill -9 $pid; sleep 1
  done
  wait $pid || true; rm -rf "$dir"
}

# One X server for all the tests where no display is set: used once it takes connections (-displayfd writes
# its number then), stopped and waited for at the end.
xserver() {
  local f; f=$(mktemp)
  Xvfb -displayfd 3 -screen 0 1280x1024x24 3>"$f" >/dev/null 2>&1 & xvfb=$!
  trap 'kill $xvfb; wait $xvfb || true' EXIT
  until [ -s "$f" ]; do kill -0 $xvfb || { echo "Xvfb did not start"; exit 1; }; sleep 0.1; done
  export DISPLAY=:$(cat "$f"); rm -f "$f"
}

xrun() { if [ -z "${DISPLAY:-}" ]; then xvfb-run -a -s "-screen 0 1280x1024x24" "$@"; else "$@"; fi; }

case "${1:-test}" in
  build) build ;;
  test)
    build
    [ -n "${DISPLAY:-}" ] || xserver
    passed=0; failed=0; status=0
    for dll in tests/CsTests/bin/$CONF/CsTests.dll tests/VbTests/bin/$CONF/VbTests.dll; do
      [ -f "$dll" ] || continue
      # Into a file, not a pipe: a process that a test left behind would hold a pipe open and $(...) would wait on it.
      log=$(mktemp); runner "$dll" "$log"
      cat "$log"
      line=$(grep -E "=== TEST EXECUTION SUMMARY ===" -A20 "$log" | grep -E "Total: " | tail -1 || true)
      rm -f "$log"
      p=$(echo "$line" | sed -nE 's/.*Total: ([0-9]+), Errors: ([0-9]+), Failed: ([0-9]+), Skipped: ([0-9]+).*/\1 \2 \3 \4/p')
      [ -n "$p" ] || { status=1; continue; }
      set -- $p; passed=$((passed + $1 - $3 - $4)); failed=$((failed + $3)); [ "$2" -eq 0 ] || status=1
    done
    echo "$passed passed, $failed failed"
    [ "$failed" -eq 0 ] && [ "$status" -eq 0 ]
    ;;
  valmelix)
    # The backend stand-in first (data in run/datos), then VALMELIX in its users' culture (Mexican Spanish).
    build
    mkdir -p run/datos
    mono stubs/Backend/bin/$CONF/Backend.exe --port 18080 --data run/datos & backend=$!
    trap 'kill $backend 2>/dev/null' EXIT
    until (exec 3<>/dev/tcp/127.0.0.1/18080) 2>/dev/null; do sleep 0.5; done
    cd 015_VALMELIX/src/bin/$CONF && LANG=es_MX.UTF-8 xrun mono VALMELIX.exe
    ;;
  *) echo "usage: $0 [build|test|valmelix]"; exit 2 ;;
esac
