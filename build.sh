#!/usr/bin/env bash
# One entry point: ./build.sh [build|test|valmelix]
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
CONF=${CONF:-Debug}

build() { dotnet build VALMELIX.sln -c "$CONF" -nologo -v q -clp:ErrorsOnly; }

# Runs one test assembly with xunit's console runner under Mono; prints its totals line.
# The programs read and write their files beside the running executable (Application.StartupPath), so each
# run gets a fresh copy of the runner in a folder of its own.
runner() {
  local dir; dir=$(mktemp -d)
  cp ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/*.{dll,exe,config} "$dir"
  mono "$dir/xunit.console.exe" "$1" -noshadow -parallel none; local rc=$?
  rm -rf "$dir"; return $rc
}

xrun() { if [ -z "${DISPLAY:-}" ]; then xvfb-run -a -s "-screen 0 1280x1024x24" "$@"; else "$@"; fi; }

case "${1:-test}" in
  build) build ;;
  test)
    build
    passed=0; failed=0; status=0
    for dll in tests/CsTests/bin/$CONF/CsTests.dll tests/VbTests/bin/$CONF/VbTests.dll; do
      [ -f "$dll" ] || continue
      # Into a file, not a pipe: a process that a test left behind would hold a pipe open and $(...) would wait on it.
      log=$(mktemp); xrun bash -c "$(declare -f runner); runner $dll" >"$log" 2>&1 || status=1
      out=$(cat "$log"); rm -f "$log"
      echo "$out"
      line=$(echo "$out" | grep -E "=== TEST EXECUTION SUMMARY ===" -A20 | grep -E "Total: " | tail -1 || true)
      p=$(echo "$line" | sed -nE 's/.*Total: ([0-9]+), Errors: [0-9]+, Failed: ([0-9]+), Skipped: ([0-9]+).*/\1 \2 \3/p')
      [ -n "$p" ] || { status=1; continue; }
      set -- $p; passed=$((passed + $1 - $2 - $3)); failed=$((failed + $2))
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
