#!/usr/bin/env bash
# Builds the program, lays out its working folder run/ (the files it reads by Windows path are
# literal file names there, see README), starts the stand-ins in stubs/ on this machine, then
#   bash run.sh        starts the program (under the current display, or Xvfb where there is none)
#   bash run.sh test   builds and runs all tests
set -e
cd "$(dirname "$0")"
# One run at a time on this machine: the stand-ins listen on fixed ports.
exec 9>/tmp/pellabex-run.lock
flock 9
root=$PWD
dotnet build src/pellaBexNet.vbproj -nologo -v q -clp:ErrorsOnly
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q -clp:ErrorsOnly
[ "$1" = test ] && dotnet build tests/pellaBexNet.Tests.vbproj -nologo -v q -clp:ErrorsOnly

# The working folder: D:\pellaBex.Software\... and net48\... are the names the program opens.
d='D:\pellaBex.Software'
mkdir -p run "src/bin/Debug"
cd run
for f in clogo.png Chartbg.jpg Chartlevel.jpg qrc.png 'logo\logoA4.jpg' 'logo\logo.jpg' 'logo\Note.jpg' 'logo\tNote.jpg' wa_qr.jpg; do
  [ -f "$d\\$f" ] || convert -size 64x64 xc:white "png:$d\\$f"
done
for f in online.jpg offline.jpg; do
  [ -f "../src/bin/Debug/net48\\$f" ] || convert -size 16x16 xc:white "png:../src/bin/Debug/net48\\$f"
done
touch "$d\\Remarks.txt"

# This machine answers for the servers the program names.
grep -q ' pos-server$' /etc/hosts || echo '127.0.0.1 pos-server' >> /etc/hosts

# A PDF printer as the default printer: printed receipts land in ~/PDF.
if command -v cupsd >/dev/null; then
  lpstat -r 2>/dev/null | grep -q 'is running' || cupsd
  for i in $(seq 20); do lpstat -r 2>/dev/null | grep -q 'is running' && break; sleep 0.5; done
  lpstat -d 2>/dev/null | grep -q PDF || { lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd && lpadmin -d PDF; }
fi

pids=()
trap 'kill ${pids[@]} 2>/dev/null || true' EXIT
# SQL Server stand-in: keeps posdbase in D:\pellaBex.Software\Data\posdbase.mdf, made from the schema when new.
dotnet "$root/stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll" "$root/src/posdbase.sql" > sqlserver.log 2>&1 &
pids+=($!)
until (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; do kill -0 $! || { cat sqlserver.log; exit 1; }; sleep 0.2; done

exe="$root/src/bin/Debug/net48/pellaBexNet.exe"
if [ "$1" = test ]; then
  runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
  set +e
  rm -f "$root/run/results.xml"
  xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" "$root/tests/bin/Debug/net48/pellaBexNet.Tests.dll" -parallel none -noappdomain -xml "$root/run/results.xml" "${@:2}"
  # Judged by the results, not by mono's exit code: Mono may crash while it tears windows down at exit.
  python3 - "$root/run/results.xml" <<'PY'
import sys, xml.etree.ElementTree as ET
a = ET.parse(sys.argv[1]).getroot().find('assembly')
failed = int(a.get('failed')) + int(a.get('errors', 0))
print(f"{int(a.get('passed'))} passed, {failed} failed, {a.get('skipped')} skipped")
sys.exit(1 if failed or not int(a.get('total')) else 0)
PY
elif [ -n "$DISPLAY" ]; then
  mono "$exe"
else
  xvfb-run -a -s "-screen 0 1280x1024x24" mono "$exe"
fi
