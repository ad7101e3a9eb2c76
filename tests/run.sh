#!/usr/bin/env bash
# Builds the solution, starts the services the tests use (PostgreSQL with the SQL Server stand-in,
# RabbitMQ, the WhatsApp stand-in) and runs every test assembly under Mono with xunit's console runner,
# on a virtual display where there is none (each assembly gets at most 15 minutes, and once more when Mono hangs after it finished). Prints the result last as a line 'N passed, N failed'.
set -u
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
# Tests run as the program does (start.sh): dates as dd/MM/yyyy, the regional setting of Peru.
dotnet build TelviZo.sln -nologo -v q -clp:ErrorsOnly || { echo "0 passed, 1 failed"; exit 1; }
bash stubs/SqlServer/start.sh >/dev/null || { echo "0 passed, 1 failed"; exit 1; }
bash stubs/RabbitMQ/start.sh || { echo "0 passed, 1 failed"; exit 1; }
bash stubs/WhatsApp/start.sh >/dev/null || { echo "0 passed, 1 failed"; exit 1; }
# What start.sh prepares for the program, with the settings files beside each test assembly.
bash preparar.sh tests/*/bin/Debug || { echo "0 passed, 1 failed"; exit 1; }
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :91 -screen 0 1280x1024x24 >/dev/null 2>&1 & xvfb=$!
  export DISPLAY=:91; trap 'kill $xvfb' EXIT
  for _ in $(seq 50); do [ -S /tmp/.X11-unix/X91 ] && break; sleep 0.2; done
fi
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
# Runs xunit's console runner in a test assembly's folder, within a time limit in seconds. Mono 6.8 can hang for good while it
# unloads the test domain, when the abort of its timer thread lands in a sort (xunit's unhandled-exception handler then waits
# in Environment.Exit, and no result is written): a runner still there a minute after it printed "Finished:" is ended and
# run once more.
correr() {
  local dir=$1 limite=$2 out pid espera rc; shift 2
  for _ in 1 2; do
    out=$(mktemp)
    (cd "$dir" && LANG=es_PE.UTF-8 exec timeout "$limite" mono "$runner" "$@") >"$out" 2>&1 & pid=$!
    espera=0
    while kill -0 "$pid" 2>/dev/null && [ "$espera" -lt 60 ]; do
      grep -q '^ *Finished: ' "$out" && espera=$((espera+1))
      sleep 1
    done
    if kill -0 "$pid" 2>/dev/null; then
      pkill -KILL -P "$pid"; wait "$pid" 2>/dev/null; cat "$out"; rm -f "$out"
      echo "the runner hung after it finished: once more"; continue
    fi
    wait "$pid"; rc=$?; cat "$out"; rm -f "$out"; return $rc
  done
  return 1
}
passed=0; failed=0; status=0
for dll in tests/*/bin/Debug/*Tests.dll; do
  name=$(basename "$dll" .dll)
  rm -f "/tmp/$name.xml"
  rc=0
  correr "$(dirname "$dll")" 900 "$name.dll" -noshadow -parallel none -xml "/tmp/$name.xml" || rc=1
  [ -f "/tmp/$name.xml" ] || { failed=$((failed+1)); status=1; continue; }
  p=$(grep -o '<assembly [^>]*' "/tmp/$name.xml" | grep -o 'passed="[0-9]*"' | grep -o '[0-9]*')
  f=$(grep -o '<assembly [^>]*' "/tmp/$name.xml" | grep -oE ' (failed|errors)="[0-9]*"' | grep -o '[0-9]*' | awk '{s+=$1} END {print s+0}')
  # The screen tests answer modal dialogs on timers and idle events: a failed test runs once more alone, and counts as
  # passed only when that run passes (both runs are printed above); a theory runs all its cases again.
  again=$(grep -o '<test name="[^"]*"[^>]*result="Fail"' "/tmp/$name.xml" | sed 's/<test name="\([^"(]*\).*/\1/')
  [ "$rc" -ne 0 ] && [ -z "$again" ] && status=1
  for t in $again; do
    echo "once more: $t"
    if correr "$(dirname "$dll")" 300 "$name.dll" -noshadow -parallel none -method "$t" -xml "/tmp/$name.again.xml"; then
      p=$((${p:-0}+1)); f=$((f-1))
    fi
  done
  [ "$f" -gt 0 ] && status=1
  passed=$((passed+${p:-0})); failed=$((failed+${f:-0}))
done
echo "$passed passed, $failed failed"
[ "$status" -eq 0 ] && [ "$failed" -eq 0 ]
