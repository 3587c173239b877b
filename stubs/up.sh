#!/usr/bin/env bash
# Starts what DravoVex needs on this machine, then builds and runs the tests or the program:
#   bash stubs/up.sh test     every test
#   bash stubs/up.sh start    the program, under Mono
# It maps the host names that the code names to 127.0.0.1, starts the SQL Server stand-in
# (stubs/sqlserver.py, database stubs/dravovex.db), the mail stand-in (Python's smtpd
# DebuggingServer, which writes each message to /tmp/dravovex-mail.log) and Xvfb where no
# DISPLAY is set. Stand-ins already listening are left as they are.
set -eu
cd "$(dirname "$0")/.."
hosts="www.filetransfer.example www.updates.example sql.example db.example sql.hosting.example mail.mailer.example mail.filetransfer.example"
grep -q "mail.filetransfer.example" /etc/hosts || echo "127.0.0.1 $hosts" >> /etc/hosts
listening() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }
listening 1433 || { python3 stubs/sqlserver.py >/tmp/dravovex-sql.log 2>&1 & }
export DRAVOVEX_MAIL_LOG=/tmp/dravovex-mail.log
listening 25 || { python3 -u -m smtpd -n -c DebuggingServer 127.0.0.1:25 >>"$DRAVOVEX_MAIL_LOG" 2>&1 & }
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :99 -screen 0 1024x768x24 >/dev/null 2>&1 &
  export DISPLAY=:99
fi
for _ in $(seq 50); do listening 1433 && listening 25 && break; sleep 0.2; done
case "${1:-start}" in
  test) dotnet test tests/ValraRio.Tests ;;
  start) dotnet build src -v q -nologo && exec mono src/bin/Debug/net48/ValraRio.exe ;;
  *) echo "usage: bash stubs/up.sh test|start" >&2; exit 2 ;;
esac
