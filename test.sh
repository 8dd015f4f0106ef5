#!/bin/bash
# Builds WelroRen.exe, UpdatePeldavio.exe, the stand-ins and the tests, then runs the tests under Mono
# against the SQL Server stand-in on a fresh database.
set -euo pipefail
export LANG=pt_BR.UTF-8
cd "$(dirname "$0")"
dotnet build WelroRen.slnx -nologo -v q
dotnet build stubs/SqlServerStandIn -nologo -v q -o out/standin
dotnet build stubs/ServicesStandIn -nologo -v q -o out/services
run=out/test-run; port=14330
rm -rf "$run"; bash stubs/runfolder.sh "$run" "$port"
dotnet out/standin/SqlServerStandIn.dll --port "$port" --db "$run/welroren.db" --schema database > "$run/standin.log" 2>&1 &
standin=$!
services=$(bash stubs/services.sh "$run")
trap 'kill $standin $services 2>/dev/null || true' EXIT
for i in $(seq 1 100); do grep -q listening "$run/standin.log" && break; sleep 0.2; done
runner="$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)"
tests="$(pwd)/tests/WelroRen.Tests/bin/Debug/net48/WelroRen.Tests.dll"
export WELROREN_RUN="$(pwd)/$run"
cd "$run"
status=0
http_proxy=http://127.0.0.1:18080 no_proxy=127.0.0.1,localhost timeout 2400 xvfb-run -a mono "$runner" "$tests" -parallel none | tee xunit.log || status=$?
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' xunit.log | while read t e f k; do echo "$((t-e-f-k)) passed, $((e+f)) failed, $k skipped"; done
exit $status
