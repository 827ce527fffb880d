#!/bin/bash
# Starts the program the way its users start it: the stand-ins first (SQL Server, scale, PDF
# printer, xdg-open), then NG-Monitor.exe under Xvfb at 1920x1080 in the German culture.
#   ./start.sh                      login
#   ./start.sh autostart            monitor without login
#   ./start.sh "Auswertungen;admin" evaluations for a user
#   ./start.sh Artikelliste         login; the workpiece screen offers the Excel import
# With DISPLAY set the program opens on that display instead of a new Xvfb.
set -e
cd "$(dirname "$0")"
[ -f bin/NG-Monitor.exe ] || ./build.sh
export LANG=de_DE.UTF-8
export PATH="$PWD/stubs/xdg-open:$PATH" XDG_OPEN_LOG_DIR="$PWD/bin"
DATEN="${DATEN:-$PWD/daten}"
mkdir -p "$DATEN"
stubs/pdf-drucker/einrichten.sh
PIDS=""
if ! (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; then
  mono bin/SqlServerStub.exe 1433 "$DATEN" > "$DATEN/sqlserver.log" 2>&1 &
  PIDS="$PIDS $!"
  for i in $(seq 1 100); do grep -q listening "$DATEN/sqlserver.log" 2>/dev/null && break; sleep 0.2; done
fi
if ! (exec 3<>/dev/tcp/127.0.0.1/8001) 2>/dev/null; then
  mono bin/WaageStub.exe 8001 "$DATEN/waage.txt" > "$DATEN/waage.log" 2>&1 &
  PIDS="$PIDS $!"
fi
trap '[ -n "$PIDS" ] && kill $PIDS 2>/dev/null' EXIT
cd bin
if [ -n "$DISPLAY" ]; then
  mono NG-Monitor.exe "$@"
else
  xvfb-run -a -s "-screen 0 1920x1080x24" bash -c 'openbox & mono NG-Monitor.exe "$@"' start "$@"
fi
