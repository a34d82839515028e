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
[ -f Config.dat ] || sqlite3 Config.dat < Config.sql   # 001's endpoints (SQLite), pointing at the stand-in
if [ -n "${DISPLAY:-}" ]; then mono TelreRio.exe; else xvfb-run -a -s "-screen 0 1280x1024x24" mono TelreRio.exe; fi
