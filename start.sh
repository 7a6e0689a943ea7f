#!/usr/bin/env bash
# Starts one program: ./start.sh display | kiosk
# Builds if needed, starts the database stand-in on 127.0.0.1:14333 when nothing listens there (data in $COLAVIRTUAL_DB),
# and runs the program with mono, under Xvfb when there is no display, with stubs/bin on PATH.
set -euo pipefail
cd "$(dirname "$0")"
case "${1:-}" in
  display) exe=001_FilaVirtualvideos/src/bin/Debug/net48/FilaVirtualvideos.exe ;;
  kiosk)   exe=002_FilaVirtualtickets/src/bin/Debug/net48/FilaVirtualtickets.exe ;;
  *) echo "usage: $0 display|kiosk" >&2; exit 2 ;;
esac
[ -f "$exe" ] && [ -f stubs/sqlserver/bin/Debug/net48/SqlServerStandIn.exe ] || dotnet build FilaVirtual.slnx -v q -nologo
export PATH="$PWD/stubs/bin:$PATH" MONO_IOMAP=all
if ! (echo > /dev/tcp/127.0.0.1/14333) 2>/dev/null; then
  mono stubs/sqlserver/bin/Debug/net48/SqlServerStandIn.exe 14333 "${COLAVIRTUAL_DB:-$HOME/colavirtual.db}" database/colavirtual.sql &
  for i in $(seq 50); do (echo > /dev/tcp/127.0.0.1/14333) 2>/dev/null && break; sleep 0.2; done
fi
if [ -z "${DISPLAY:-}" ]; then
  exec xvfb-run -a -s "-screen 0 1280x800x24" mono "$exe"
fi
exec mono "$exe"
