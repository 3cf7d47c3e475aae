#!/usr/bin/env bash
# bash run.sh test  - installs what is needed, builds, and runs the tests
# bash run.sh start - installs what is needed, builds, and starts the program (under Xvfb without a display)
set -e
cd "$(dirname "$0")"
need="mono-complete xvfb imagemagick cups printer-driver-cups-pdf poppler-utils sqlite3"
missing=$(for p in $need; do dpkg -s "$p" >/dev/null 2>&1 || echo "$p"; done)
if [ -n "$missing" ]; then
  apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y $missing
fi
# The printer stand-in: CUPS with the cups-pdf printer as default; printouts land in $HOME/PDF.
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 40); do lpstat -r >/dev/null 2>&1 && break; sleep 0.25; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpoptions -d PDF >/dev/null
dotnet build src/kasifrapor.vbproj
out=src/bin/Debug/net48
# The Excel stand-in: CreateObject("Excel.Application") finds it next to the exe.
dotnet build stubs/Excel/Excel.vbproj
cp stubs/Excel/bin/Debug/net48/Excel.dll "$out/"
# The other timetable program's stand-in writes its four files next to the exe.
dotnet build stubs/Progmatic/Progmatic.vbproj
# The stand-in for the main timetable program: the sample school, loaded into peryod.db next to the exe.
rm -f "$out/peryod.db"
cat src/peryod.sql stubs/okul.sql | sqlite3 "$out/peryod.db"
case "$1" in
  test) xvfb-run -a -s "-screen 0 1600x1000x24" dotnet test tests/kasifrapor.Tests ;;
  start)
    cd "$out"
    mono ../../../../stubs/Progmatic/bin/Debug/net48/Progmatic.exe
    if [ -n "$DISPLAY" ]; then mono kasifrapor.exe; else xvfb-run -a -s "-screen 0 1600x1000x24" mono kasifrapor.exe; fi ;;
  *) echo "usage: bash run.sh test|start"; exit 2 ;;
esac
