# Sourced by test.sh and start.sh (with RUN set to a work folder): starts each stand-in of stubs/ on 127.0.0.1
# and stops them when the script ends (see README).
pids=()
start() { # name port command...
  local name=$1 port=$2; shift 2
  "$@" > "$RUN/$name.log" 2>&1 &
  pids+=($!); disown
  for _ in $(seq 1 100); do (: > /dev/tcp/127.0.0.1/$port) 2>/dev/null && return 0; sleep 0.2; done
  echo "stand-in $name did not start"; cat "$RUN/$name.log"; return 1
}
trap 'kill ${pids[@]+"${pids[@]}"} 2>/dev/null' EXIT
bash stubs/certs.sh > "$RUN/certs.log" 2>&1 || { cat "$RUN/certs.log"; exit 1; }
start sefaz 5080 dotnet stubs/SefazServer/bin/Debug/SefazServer.dll 5080
start tds 1433 dotnet stubs/TdsServer/bin/Debug/TdsServer.dll "$RUN/obsato.db" 004_TelreRio/db/_ObsaTo.sql
start pix 5081 dotnet stubs/PixServer/bin/Debug/PixServer.dll 5081 telrerio segredo-pix
start remote 8081 dotnet stubs/RemoteServer/bin/Debug/RemoteServer.dll 8081 "$RUN"
# The receipt printer: a cups-pdf queue named PDF, the default printer, writes each print job to ~/PDF.
pgrep -x cupsd > /dev/null || /usr/sbin/cupsd
lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd && lpoptions -d PDF > /dev/null
