#!/usr/bin/env bash
# Starts the program as the README says: builds, starts the stand-ins of stubs/ on 127.0.0.1, then TelreRio.exe
# under Mono (under xvfb-run where there is no display). The database stays in $TELRERIO_RUN (default ~/.telrerio).
set -u
cd "$(dirname "$0")"
export MONO_IOMAP=all LANG=pt_BR.UTF-8
RUN=${TELRERIO_RUN:-$HOME/.telrerio}
mkdir -p "$RUN"
dotnet build TelreRio.slnx -nologo -v q -clp:ErrorsOnly || exit 1
source stubs/standins.sh
cd 004_TelreRio/src/bin/Debug
# Mono 6.8 takes setting values from applicationSettings only (userSettings are what .NET reads): for the run,
# the values of App.config's userSettings join its applicationSettings.
python3 - TelreRio.exe.config <<'PY'
import re, sys
p = sys.argv[1]; s = open(p, encoding='utf-8').read()
m = re.search(r'<userSettings>\s*<TelreRio.My.MySettings>(.*?)</TelreRio.My.MySettings>\s*</userSettings>\s*', s, re.S)
if m:
    s = re.sub(r'(</TelreRio.My.MySettings>\s*</applicationSettings>)', lambda a: m.group(1).strip() + '\n' + a.group(1), s.replace(m.group(0), ''), 1)
    open(p, 'w', encoding='utf-8').write(s)
PY
[ -f Config.dat ] || sqlite3 Config.dat < Config.sql   # 001's endpoints (SQLite), pointing at the stand-in
if [ -n "${DISPLAY:-}" ]; then mono TelreRio.exe; else xvfb-run -a -s "-screen 0 1280x1024x24" mono TelreRio.exe; fi
