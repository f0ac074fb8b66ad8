#!/usr/bin/env bash
# One command on a clean checkout: installs what is missing, builds, sets up the database, runs all tests.
set -eu
cd "$(dirname "$0")"
need=""
command -v mono >/dev/null || need="$need mono-complete"
command -v xvfb-run >/dev/null || need="$need xvfb"
command -v pg_ctlcluster >/dev/null || need="$need postgresql"
if [ -n "$need" ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi
export MONO_IOMAP=all
dotnet build Enterprise.sln -c Release -nologo -v q
bash database/setup.sh
log=$(mktemp)
set +e
xvfb-run -a dotnet test tests/Enterprise.Tests/Enterprise.Tests.vbproj -c Release --no-build -nologo 2>&1 | tee "$log"
rc=${PIPESTATUS[0]}
set -e
# The plain closing line, from dotnet test's summary ("Failed:     0, Passed:     2, ...").
sed -n 's/.*Failed: *\([0-9]*\), Passed: *\([0-9]*\), Skipped: *\([0-9]*\).*/\2 passed, \1 failed, \3 skipped/p' "$log" | tail -1
rm -f "$log"
exit $rc
