#!/usr/bin/env bash
# Starts Pharma360: builds it, starts Xvfb where there is no display, then the program under Mono.
set -u
cd "$(dirname "$0")"
export MONO_IOMAP=all FONTCONFIG_FILE="$PWD/fonts.conf"
dotnet build src/Pharma360.vbproj -nologo -v q -clp:NoSummary || exit 1
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q -clp:NoSummary || exit 1
dotnet build stubs/WebServices/WebServices.vbproj -nologo -v q -clp:NoSummary || exit 1
# Whether something listens on 127.0.0.1:PORT; waiting for it up to 10 s.
listening() { (exec 3<>/dev/tcp/127.0.0.1/"$1") 2>/dev/null; }
wait_listening() { for _ in $(seq 50); do listening "$1" && return; sleep 0.2; done; }
# The SQL Server stand-in on 127.0.0.1,14330 (data in .data/sql), unless one is already listening.
if ! listening 14330; then
  mkdir -p .data/sql
  dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServerStandIn.dll 14330 .data/sql src/Database >>.data/sql/server.log 2>&1 &
  sqlpid=$!
  trap 'kill $sqlpid 2>/dev/null' EXIT
  wait_listening 14330
fi
# The web-services stand-in on 127.0.0.1:18080, unless one is already listening.
if ! listening 18080; then
  mkdir -p .data/ws
  dotnet stubs/WebServices/bin/Debug/net10.0/WebServicesStandIn.dll http://127.0.0.1:18080/ >>.data/ws/server.log 2>&1 &
  wspid=$!
  trap 'kill ${sqlpid:-} ${wspid:-} ${smtppid:-} 2>/dev/null' EXIT
  wait_listening 18080
fi
# The SMTP server (Debian's python3-aiosmtpd) on 127.0.0.1:2525, unless one is already listening: it
# delivers every message to the Maildir .data/mail/maildir and relays nothing.
if ! listening 2525; then
  mkdir -p .data/mail
  /usr/bin/python3 -m aiosmtpd -n -l 127.0.0.1:2525 -c aiosmtpd.handlers.Mailbox .data/mail/maildir >>.data/mail/server.log 2>&1 &
  smtppid=$!
  trap 'kill ${sqlpid:-} ${wspid:-} ${smtppid:-} 2>/dev/null' EXIT
  wait_listening 2525
fi
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :99 -screen 0 1920x1080x24 -nolisten tcp >/dev/null 2>&1 &
  xvfbpid=$!
  trap 'kill ${sqlpid:-} ${wspid:-} ${smtppid:-} ${xvfbpid:-} 2>/dev/null' EXIT
  export DISPLAY=:99
  sleep 1
fi
# The instance's main connection (on Windows the machine variable P360_CONNECTION_PRINCIPAL; without it
# the program asks for an instance code): the database stand-in above.
export P360_CONNECTION_PRINCIPAL="${P360_CONNECTION_PRINCIPAL:-Data Source=127.0.0.1,14330;Initial Catalog=Pharma360;User ID=sa;Password=P360Local;Encrypt=False}"
# The program reads its templates and dashboards relative to its own folder, and runs in the Spanish (Ecuador)
# culture, as on the Spanish-language Windows it was made for: it reads and parses Spanish month names.
(cd src/bin/Debug/net48 && LC_ALL=es_EC.UTF-8 mono Pharma360.exe "$@")
