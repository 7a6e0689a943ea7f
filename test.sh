#!/usr/bin/env bash
# Builds everything and runs the tests under mono inside xvfb-run, with the database stand-in running.
# Ends with the runner's totals as a line "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")"
dotnet build FilaVirtual.slnx -v q -nologo || exit 1
export PATH="$PWD/stubs/bin:$PATH" MONO_IOMAP=all
export SPEECH_WAV_DIR="${SPEECH_WAV_DIR:-$(mktemp -d)}"
# Saved user settings of one run must not reach the next.
export XDG_DATA_HOME=$(mktemp -d) XDG_CONFIG_HOME=$(mktemp -d)
db=$(mktemp -u /tmp/colavirtual-test-XXXXXX.db)
mono stubs/sqlserver/bin/Debug/net48/SqlServerStandIn.exe 14333 "$db" database/colavirtual.sql &
server=$!
trap 'kill $server 2>/dev/null; rm -f "$db"' EXIT
for i in $(seq 50); do (echo > /dev/tcp/127.0.0.1/14333) 2>/dev/null && break; sleep 0.2; done
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
xvfb-run -a -s "-screen 0 1280x800x24" mono "$runner" tests/bin/Debug/net48/FilaVirtual.Tests.dll -parallel none -noshadow | tee /tmp/xunit-out.txt
status=${PIPESTATUS[0]}
awk '/Total: /{for(i=1;i<=NF;i++){k=$i;v=$(i+1);gsub(/,/,"",v);if(k=="Total:")t+=v;if(k=="Failed:")f+=v;if(k=="Errors:")e+=v;if(k=="Skipped:")s+=v}}
     END{printf "%d passed, %d failed\n", t-f-s, f+e}' /tmp/xunit-out.txt
exit $status
