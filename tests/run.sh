#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, starts what the tests need (Xvfb where there
# is no display that answers, the database stand-in), runs the xunit tests under Mono and stops what it started.
set -u
cd "$(dirname "$0")/.."
export MONO_IOMAP=all FONTCONFIG_FILE="$PWD/fonts.conf"
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q -clp:NoSummary || exit 1
dotnet build stubs/WebServices/WebServices.vbproj -nologo -v q -clp:NoSummary || exit 1
dotnet build tests/Pharma360.Tests/Pharma360.Tests.vbproj -nologo -v q -clp:NoSummary || exit 1
pids=()
# A display the tests can use: DISPLAY's X server answers on its socket.
display_ok() {
  [ -n "${DISPLAY:-}" ] && python3 -c 'import socket, sys
s = socket.socket(socket.AF_UNIX)
s.connect("/tmp/.X11-unix/X" + sys.argv[1].split(":")[-1].split(".")[0])' "$DISPLAY" 2>/dev/null
}
if ! display_ok; then
  # Xvfb picks a free display number and writes it to the file.
  mkdir -p .data; rm -f .data/xvfb.display
  Xvfb -displayfd 3 -screen 0 1280x1024x24 -nolisten tcp 3>.data/xvfb.display >.data/xvfb.log 2>&1 & pids+=($!)
  for _ in $(seq 300); do [ -s .data/xvfb.display ] && break; sleep 0.1; done
  export DISPLAY=":$(cat .data/xvfb.display)"
  display_ok || { echo "Xvfb gave no display ($DISPLAY):"; cat .data/xvfb.log; kill "${pids[@]}"; exit 1; }
fi
cleanup() { for p in "${pids[@]}"; do kill "$p" 2>/dev/null; done; }
trap cleanup EXIT
# Whether something listens on 127.0.0.1:PORT; waiting for it up to 30 s.
listening() { (exec 3<>/dev/tcp/127.0.0.1/"$1") 2>/dev/null; }
wait_listening() { for _ in $(seq 150); do listening "$1" && return; sleep 0.2; done; }
# The SQL Server stand-in on 127.0.0.1,14330, unless one is already listening; the tests' own
# catalogues (.data/sqltests) are rebuilt from src/Database on each run.
if ! listening 14330; then
  rm -rf .data/sqltests; mkdir -p .data/sqltests
  dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServerStandIn.dll 14330 .data/sqltests src/Database >.data/sqltests/server.log 2>&1 & pids+=($!)
  wait_listening 14330
fi
# The web-services stand-in on 127.0.0.1:18080, unless one is already listening.
if ! listening 18080; then
  mkdir -p .data/ws
  dotnet stubs/WebServices/bin/Debug/net10.0/WebServicesStandIn.dll http://127.0.0.1:18080/ >.data/ws/server.log 2>&1 & pids+=($!)
  wait_listening 18080
fi
# The SMTP server (Debian's python3-aiosmtpd) on 127.0.0.1:2525, unless one is already listening: it
# delivers every message to the Maildir .data/mail/maildir and relays nothing.
if ! listening 2525; then
  mkdir -p .data/mail
  /usr/bin/python3 -m aiosmtpd -n -l 127.0.0.1:2525 -c aiosmtpd.handlers.Mailbox .data/mail/maildir >.data/mail/server.log 2>&1 & pids+=($!)
  wait_listening 2525
fi
runner="$HOME/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
out="tests/Pharma360.Tests/bin/Debug/net48"
mono "$runner" "$out/Pharma360.Tests.dll" -noshadow "$@" | tee "$out/run.log"
rc=${PIPESTATUS[0]}
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' "$out/run.log" |
  while read -r total errors failed skipped; do
    echo "$((total - failed - skipped)) passed, $((failed + errors)) failed, $skipped skipped"
  done
exit $rc
