#!/usr/bin/env bash
# Builds every project of TelreRio.slnx, starts the stand-ins of stubs/ on 127.0.0.1,
# runs every test assembly under Mono (Windows Forms under xvfb-run) and prints "N passed, N failed".
set -u
cd "$(dirname "$0")"
export MONO_IOMAP=all LANG=pt_BR.UTF-8
RUN=${TELRERIO_RUN:-/tmp/telrerio-run}
rm -rf "$RUN"; mkdir -p "$RUN"
runs=0   # each runner gets its own folder for the settings the program saves (user.config)

dotnet build TelreRio.slnx -nologo -v q -clp:ErrorsOnly || { echo "0 passed, 1 failed"; exit 1; }

source stubs/standins.sh

RUNNER=${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe
out="$RUN/tests.log"
runtests() { # dll [xunit options]: one runner under Xvfb; a run that hangs (5 minutes) or ends with no summary is an error
  for attempt in 1 2; do # Mono sometimes hangs unloading the tests' domain after they all finished: such a run goes again
    runs=$((runs + 1)); local fin=0
    XDG_DATA_HOME=$RUN/data-$runs timeout 300 xvfb-run -a -s "-screen 0 1280x1024x24" mono "$RUNNER" "$@" -parallel none -noshadow > "$RUN/one.log" 2>&1 &
    local pid=$!
    # A window thread the program leaves behind can keep Mono alive after the summary: stop it then.
    while kill -0 $pid 2>/dev/null; do
      grep -q 'Total:' "$RUN/one.log" && { sleep 3; break; }
      grep -q 'Finished:' "$RUN/one.log" && fin=$((fin + 1)) && [ $fin -gt 30 ] && break
      sleep 1
    done
    pkill -P $pid; pkill -f "xunit.console.exe $1"; wait $pid 2>/dev/null
    grep -q 'Total:' "$RUN/one.log" && break
  done
  cat "$RUN/one.log" | tee -a "$out"
  grep -q 'Total:' "$RUN/one.log" || echo "   $(basename "$1"):${3:-all}  Total: 1, Errors: 1, Failed: 0, Skipped: 0 (no summary)" | tee -a "$out"
}
for dll in $(find 00[123]_*/tests/bin -name '*.Tests.dll' | sort); do runtests "$PWD/$dll"; done
# The program's tests drive its windows: one runner a test class, so that a window left open fails only its class.
for cls in $(grep -h -oP '^\s*Public Class \K\w+Tests\b' 004_TelreRio/tests/*.vb | sort); do
  runtests "$PWD/004_TelreRio/tests/bin/Debug/TelreRio.Tests.dll" -class "TelreRio.Tests.$cls"
done
total=$(grep -oP '^\s+\S+\s+Total:\s+\K[0-9]+' "$out" | paste -sd+ | bc)
bad=$(grep -oP '^\s+\S+\s+Total:.*?Errors:\s+\K[0-9]+' "$out" | paste -sd+ | bc)
failed=$(grep -oP '^\s+\S+\s+Total:.*?Failed:\s+\K[0-9]+' "$out" | paste -sd+ | bc)
skipped=$(grep -oP '^\s+\S+\s+Total:.*?Skipped:\s+\K[0-9]+' "$out" | paste -sd+ | bc)
total=${total:-0}; failed=$(( ${failed:-0} + ${bad:-0} )); skipped=${skipped:-0}
echo "$(( total - failed - skipped )) passed, $failed failed"
[ "$total" -gt 0 ] && [ "$failed" -eq 0 ]
