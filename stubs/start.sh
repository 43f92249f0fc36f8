#!/usr/bin/env bash
# Starts the program with its stand-ins: usage  bash stubs/start.sh [attendance|employee]
# Installs what is missing from Debian's packages, builds, makes sure MariaDB serves attendancedb,
# then in the working folder run/ (ignored by git) starts
#   - the GSM modem stand-in: a pseudo-terminal linked as run/COM3, everything written to it lands in run/modem.log;
#   - the RFID reader stand-in: /dev/ttyUSB0 joined to run/reader, so `printf 'IN,0001234' > run/reader` is a tap;
#   - the SMTP stand-in: Python's smtpd DebuggingServer on 127.0.0.1:587, every mail lands in run/mail.log;
# and runs the program there (or, with --exec, the command that follows), stopping the stand-ins afterwards.
set -euo pipefail
root=$(cd "$(dirname "$0")/.." && pwd)
need=()
for package in mono-complete mariadb-server xvfb socat; do
  dpkg -s "$package" >/dev/null 2>&1 || need+=("$package")
done
if [ ${#need[@]} -gt 0 ]; then
  apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y "${need[@]}"
fi
mysqladmin -uroot status >/dev/null 2>&1 || service mariadb start
mysql -uroot -e "ALTER USER root@localhost IDENTIFIED VIA mysql_native_password USING PASSWORD('')" 2>/dev/null || true
mysql -uroot -h127.0.0.1 -e "USE attendancedb" 2>/dev/null || mysql -uroot -h127.0.0.1 < "$root/src/attendancedb.sql"
dotnet build "$root/src/AttendanceRFIDSMS.vbproj" -v q -nologo
grep -q "smtp.attendance-mail.example" /etc/hosts || echo "127.0.0.1 smtp.attendance-mail.example" >> /etc/hosts

mkdir -p "$root/run" && cd "$root/run"
rm -f COM3 reader /dev/ttyUSB0
pids=()
trap 'kill "${pids[@]}" 2>/dev/null || true' EXIT
socat -u PTY,link=COM3,raw,echo=0 OPEN:modem.log,creat,append & pids+=($!)
socat PTY,link=/dev/ttyUSB0,raw,echo=0 PTY,link=reader,raw,echo=0 & pids+=($!)
/usr/bin/python3 -u -m smtpd -n -c DebuggingServer 127.0.0.1:587 >> mail.log 2>&1 & pids+=($!)
for _ in $(seq 50); do [ -e COM3 ] && [ -e reader ] && break; sleep 0.1; done
export MONO_IOMAP=all
if [ "${1:-}" = "--exec" ]; then
  shift
  "$@"
else
  mono "$root/src/bin/Debug/AttendanceRFIDSMS.exe" "$@"
fi
