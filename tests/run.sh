#!/bin/bash
# The test command: builds, starts MariaDB and the hub stand-in, runs the xunit tests under Xvfb
# and ends with a plain "N passed, N failed" line.
set -o pipefail
cd "$(dirname "$0")/.."
dotnet build tests/DraviNia.Tests/DraviNia.Tests.vbproj -v q -nologo || exit 1
dotnet build stubs/HubStandIn/HubStandIn.vbproj -v q -nologo || exit 1
bash stubs/mariadb.sh || exit 1
bash stubs/printer.sh || exit 1
bash stubs/hub.sh start || exit 1
trap 'bash stubs/hub.sh stop' EXIT
log=$(mktemp)
http_proxy=http://127.0.0.1:8091 MONO_IOMAP=all PDF_VIEWER=true PATH="$PWD/stubs/viewer:$PATH" timeout 1800 xvfb-run -a dotnet test tests/DraviNia.Tests/DraviNia.Tests.vbproj --no-build 2>&1 | tee "$log"; rc=$?
sum=$(grep -E '^(Passed|Failed)! ' "$log" | tail -1)
if [ -n "$sum" ]; then
  p=$(sed -E 's/.*Passed: *([0-9]+).*/\1/' <<<"$sum"); f=$(sed -E 's/.*Failed: *([0-9]+).*/\1/' <<<"$sum")
  if grep -q "Test Run Aborted" "$log"; then f=$((f + 1)); rc=1; fi
  echo "$p passed, $f failed"
else
  echo "0 passed, 1 failed"; rc=1
fi
exit $rc
