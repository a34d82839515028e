#!/usr/bin/env bash
# Builds every project of TelreRio.slnx, starts the stand-ins of stubs/ on 127.0.0.1,
# runs every test assembly under Mono (Windows Forms under xvfb-run) and prints "N passed, N failed".
set -u
cd "$(dirname "$0")"
export MONO_IOMAP=all LANG=pt_BR.UTF-8
RUN=${TELRERIO_RUN:-/tmp/telrerio-run}
rm -rf "$RUN"; mkdir -p "$RUN"

dotnet build TelreRio.slnx -nologo -v q -clp:ErrorsOnly || { echo "0 passed, 1 failed"; exit 1; }

source stubs/standins.sh

RUNNER=${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe
mapfile -t dlls < <(find 00*_*/tests/bin -name '*.Tests.dll' | sort)
out="$RUN/tests.log"
timeout 3000 xvfb-run -a -s "-screen 0 1280x1024x24" mono "$RUNNER" "${dlls[@]}" -parallel none -noshadow 2>&1 | tee "$out"
total=$(grep -oP '^\s+\S+\s+Total:\s+\K[0-9]+' "$out" | paste -sd+ | bc)
bad=$(grep -oP '^\s+\S+\s+Total:.*?Errors:\s+\K[0-9]+' "$out" | paste -sd+ | bc)
failed=$(grep -oP '^\s+\S+\s+Total:.*?Failed:\s+\K[0-9]+' "$out" | paste -sd+ | bc)
skipped=$(grep -oP '^\s+\S+\s+Total:.*?Skipped:\s+\K[0-9]+' "$out" | paste -sd+ | bc)
total=${total:-0}; failed=$(( ${failed:-0} + ${bad:-0} )); skipped=${skipped:-0}
echo "$(( total - failed - skipped )) passed, $failed failed"
[ "$total" -gt 0 ] && [ "$failed" -eq 0 ]
