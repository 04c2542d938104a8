#!/usr/bin/env bash
# Starts (or stops) what POS talks to on this machine: the SQL Server stand-in on a fresh database,
# the SMS gateway stand-in, a local SMTP server and, where there is no display, Xvfb on :99.
# Usage: bash scripts/stand-ins.sh start|stop
set -uo pipefail
cd "$(dirname "$0")/.."
run=/tmp/pos/run
case "${1:-start}" in
stop)
  for p in "$run"/*.pid; do [ -f "$p" ] && kill "$(cat "$p")" 2>/dev/null; rm -f "$p"; done
  exit 0 ;;
esac
bash "$0" stop
rm -rf /tmp/pos/db
mkdir -p "$run" /tmp/pos/{db,reports,invoices,csv,consultations,users,po,stock,therapists,excel1,excel2,images,sms} \
         /tmp/pos/backup/{pc,usb,gdrive}
cp scripts/Empty.jpg /tmp/pos/therapists/Empty.jpg   # "Therapist Directory": the blank photo of a therapist without one
for r in CR_Client_Consultation CR_P1_C2 CR_TEST; do : > /tmp/pos/reports/$r.rpt; done
# The dynamic layouts the Setup_Crystal_Reports rows name (C:\Backoffice\Crystal_Reports\Dynamic_Reports\CR_*.rpt), blank,
# where the Crystal stand-in opens them: C:/Backoffice/... under the folder the program and the tests run in.
for d in src/bin/Debug tests/bin/Debug; do mkdir -p "$d/C:/Backoffice/Crystal_Reports/Dynamic_Reports"
  for r in $(grep -o "N'CR_[A-Za-z0-9_]*\.rpt'" src/Database/POS.sql | sed "s/^N'//; s/'$//" | sort -u); do : > "$d/C:/Backoffice/Crystal_Reports/Dynamic_Reports/$r"; done; done
dotnet build stubs/SqlServer -c Release -v q -nologo -clp:ErrorsOnly >/dev/null || { echo "SqlServer stand-in: build failed"; exit 1; }
[ -d stubs/SmsGateway ] && { dotnet build stubs/SmsGateway -c Release -v q -nologo -clp:ErrorsOnly >/dev/null || { echo "SmsGateway: build failed"; exit 1; }; }
nohup dotnet stubs/SqlServer/bin/Release/net10.0/SqlServer.dll 14333 /tmp/pos/db \
  --script POS src/Database/POS.sql --script CLOUD src/Database/Cloud.sql >"$run/sqlserver.log" 2>&1 &
echo $! >"$run/sqlserver.pid"
if [ -d stubs/SmsGateway ]; then
  nohup dotnet stubs/SmsGateway/bin/Release/net10.0/SmsGateway.dll 18080 /tmp/pos/sms/messages.log >"$run/sms.log" 2>&1 &
  echo $! >"$run/sms.pid"
fi
nohup /usr/bin/python3 -m aiosmtpd -n -l 127.0.0.1:2525 -c aiosmtpd.handlers.Mailbox /tmp/pos/mail >"$run/smtp.log" 2>&1 &
echo $! >"$run/smtp.pid"
if [ -z "${DISPLAY:-}" ] || [ "${POS_XVFB:-}" = 1 ]; then
  size=$(sed -n 's/.*key="Screen Resolution" value="\([0-9x]*\)".*/\1/p' src/App.config)
  nohup Xvfb :99 -screen 0 "${size}x24" -nolisten tcp >"$run/xvfb.log" 2>&1 &
  echo $! >"$run/xvfb.pid"
fi
for i in $(seq 1 120); do
  grep -q "listening on" "$run/sqlserver.log" 2>/dev/null && exit 0
  sleep 1
done
echo "SqlServer stand-in did not start:"; cat "$run/sqlserver.log"; exit 1
