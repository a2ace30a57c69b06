#!/usr/bin/env bash
# Builds the program, lays out its working folder run/ (the files it reads by Windows path are
# literal file names there, see README; the tests get a folder of their own, run-tests/, with their own
# database), starts the stand-ins in stubs/ on this machine, then
#   bash run.sh        starts the program (under the current display, or Xvfb where there is none)
#   bash run.sh test   builds and runs all tests
set -e
cd "$(dirname "$0")"
# The backup agent (Frm_Agent) works only on the server, the machine named POS-SERVER: the program and
# the tests run under that host name, in a UTS namespace of their own (the machine keeps its name).
[ "$(hostname)" = POS-SERVER ] || exec unshare --uts sh -c 'hostname POS-SERVER && exec bash "$0" "$@"' "$PWD/$(basename "$0")" "$@"
# One run at a time on this machine: the stand-ins listen on fixed ports.
exec 9>/tmp/pellabex-run.lock
flock 9
root=$PWD
dotnet build src/pellaBexNet.vbproj -nologo -v q -clp:ErrorsOnly
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q -clp:ErrorsOnly
[ "$1" = test ] && dotnet build tests/pellaBexNet.Tests.vbproj -nologo -v q -clp:ErrorsOnly

# The working folder: D:\pellaBex.Software\... and net48\... are the names the program opens.
d='D:\pellaBex.Software'
work=run; [ "$1" = test ] && work=run-tests
mkdir -p $work "src/bin/Debug"
cd $work
for f in clogo.png Chartbg.jpg Chartlevel.jpg qrc.png 'logo\logoA4.jpg' 'logo\logo.jpg' 'logo\Note.jpg' 'logo\tNote.jpg' wa_qr.jpg; do
  [ -f "$d\\$f" ] || convert -size 64x64 xc:white "png:$d\\$f"
done
for f in online.jpg offline.jpg; do
  [ -f "../src/bin/Debug/net48\\$f" ] || convert -size 16x16 xc:white "png:../src/bin/Debug/net48\\$f"
done
touch "$d\\Remarks.txt"
# The advance-tax (AdvTax.txt) and GST (PTax.txt) percentages FrmPOS and FF_POS's GST read, a number a line: 0.
for f in AdvTax.txt PTax.txt; do [ -f "$d\\$f" ] || echo 0 > "$d\\$f"; done

# This machine answers for the servers the program names.
grep -q ' pos-server$' /etc/hosts || echo '127.0.0.1 pos-server' >> /etc/hosts
for h in gw.fbr.gov.pk w1.sqlhost.example www.google.com; do
  grep -q " $h\$" /etc/hosts || echo "127.0.0.1 $h" >> /etc/hosts
done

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
# The fiscal service (:8524), the digital-invoicing gateway (https://gw.fbr.gov.pk) and the SMS gateway
# (:8090, records messages in sms.txt). The gateway's certificate is made once and trusted by Mono.
dotnet build "$root/stubs/WebServices/WebServices.vbproj" -nologo -v q -clp:ErrorsOnly
# It also names www.google.com, whose GET answers the program's internet check (condb.CheckForInternetConnection).
if ! openssl x509 -in gw.fbr.gov.pk.pem -noout -ext subjectAltName 2>/dev/null | grep -q www.google.com; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=gw.fbr.gov.pk -addext subjectAltName=DNS:gw.fbr.gov.pk,DNS:www.google.com \
    -addext basicConstraints=critical,CA:TRUE -keyout gw.fbr.gov.pk.key -out gw.fbr.gov.pk.pem 2>/dev/null
fi
# Only this certificate is trusted for that name: an older one under the same name would be taken instead.
for c in ~/.config/.mono/certs/Trust/*.cer; do
  [ -f "$c" ] && openssl x509 -inform der -in "$c" -noout -subject | grep -q '= gw.fbr.gov.pk$' && rm -f "$c"
done
# Its BTLS copy is named by the subject's hash: cert-sync writes the new one under the old one's name, then
# removes the old one by that name, leaving none, unless the old one is gone first.
rm -f ~/.config/.mono/new-certs/Trust/$(openssl x509 -in gw.fbr.gov.pk.pem -noout -subject_hash).0
cert-sync --quiet --user gw.fbr.gov.pk.pem
dotnet "$root/stubs/WebServices/bin/Debug/net10.0/WebServices.dll" gw.fbr.gov.pk.pem gw.fbr.gov.pk.key > webservices.log 2>&1 &
pids+=($!)
# FTP server for the report uploads (Debian's python3-pyftpdlib): user pos, password pos123, files in ftp/.
mkdir -p ftp
/usr/bin/python3 -m pyftpdlib -i 127.0.0.1 -p 21 -w -d ftp -u pos -P pos123 > ftp.log 2>&1 &
pids+=($!)
# SMS gateway named by the program's SMS_Settings.txt (host, user, password).
[ -f "$d\\SMS_Settings.txt" ] || printf 'pos-server\npos\npos123\n' > "$d\\SMS_Settings.txt"
for port in 8524 443 8090 21; do
  until (exec 3<>/dev/tcp/127.0.0.1/$port) 2>/dev/null; do kill -0 "${pids[@]}" || { cat webservices.log ftp.log; exit 1; }; sleep 0.2; done
done

exe="$root/src/bin/Debug/net48/pellaBexNet.exe"
if [ "$1" = test ]; then
  runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
  set +e
  rm -f "$root/$work/results.xml"
  # Mono's file dialogs open in the folder remembered from an earlier run, which may be gone: start clean.
  rm -f ~/.mono/mwf_config
  # A display of the tests' own: Xvfb takes the first number whose lock file and sockets are all free
  # (-displayfd) and, with no cookie file, lets this machine's programs in.
  # The last run's number goes first: the shell in the background may empty the file only after the loop looks.
  rm -f display
  Xvfb -displayfd 7 -screen 0 1280x1024x24 7>display 2>xvfb.log &
  pids+=($!)
  until [ -s display ]; do kill -0 $! || { cat xvfb.log; exit 1; }; sleep 0.2; done
  DISPLAY=:$(cat display) mono "$runner" "$root/tests/bin/Debug/net48/pellaBexNet.Tests.dll" -parallel none -noappdomain -xml "$root/$work/results.xml" "${@:2}"
  # Judged by the results, not by mono's exit code: Mono may crash while it tears windows down at exit.
  python3 - "$root/$work/results.xml" <<'PY'
import sys, xml.etree.ElementTree as ET
a = ET.parse(sys.argv[1]).getroot().find('assembly')
failed = int(a.get('failed')) + int(a.get('errors', 0))
print(f"{int(a.get('passed'))} passed, {failed} failed, {a.get('skipped')} skipped")
sys.exit(1 if failed or not int(a.get('total')) else 0)
PY
elif [ -n "$DISPLAY" ]; then
  mono "$exe"
else
  # A window manager on that display (openbox), as on a desktop: without one Mono raises no Form.Activated.
  xvfb-run -a -s "-screen 0 1280x1024x24" sh -c 'openbox & wm=$!; mono "$0"; kill $wm' "$exe"
fi
