#!/bin/bash
# Starts WelroRen as a user would: the SQL Server stand-in on 127.0.0.1, a run folder (out/run) holding
# the program and the files it reads at fixed Windows paths, and the program under Mono (under Xvfb
# when there is no display). Build first with: bash test.sh (or dotnet build WelroRen.slnx).
set -euo pipefail
export LANG=pt_BR.UTF-8
cd "$(dirname "$0")"
root="$(pwd)"; run=out/run; port=14330
mkdir -p "$run"
cp -r src/bin/Debug/net48/. "$run/"
cp src/UpdatePeldavio/bin/Debug/net48/UpdatePeldavio.exe "$run/"
bash stubs/runfolder.sh "$run" "$port"
[ -f out/standin/SqlServerStandIn.dll ] || dotnet build stubs/SqlServerStandIn -nologo -v q -o out/standin
if ! (exec 3<>/dev/tcp/127.0.0.1/$port) 2>/dev/null; then
  dotnet out/standin/SqlServerStandIn.dll --port "$port" --db "$run/welroren.db" --schema database > "$run/standin.log" 2>&1 &
  for i in $(seq 1 100); do grep -q listening "$run/standin.log" && break; sleep 0.2; done
fi
bash stubs/services.sh "$run" >/dev/null
export http_proxy=http://127.0.0.1:18080 no_proxy=127.0.0.1,localhost
cd "$run"
if [ -z "${DISPLAY:-}" ]; then exec xvfb-run -a -s "-screen 0 1280x1024x24" mono WelroRen.exe; else exec mono WelroRen.exe; fi
