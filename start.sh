#!/usr/bin/env bash
# Starts Pharma360: builds it, starts Xvfb where there is no display, then the program under Mono.
set -u
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build src/Pharma360.vbproj -nologo -v q -clp:NoSummary || exit 1
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :99 -screen 0 1280x1024x24 -nolisten tcp >/dev/null 2>&1 &
  export DISPLAY=:99
  sleep 1
fi
exec mono src/bin/Debug/net48/Pharma360.exe "$@"
