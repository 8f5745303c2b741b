#!/usr/bin/env bash
# Gets the machine ready (stubs/setup.sh), builds H8202MT and runs all tests under Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
bash stubs/setup.sh
dotnet build tests/Tests.vbproj -v q -nologo
cd tests/bin/Debug/net48
export MONO_IOMAP=all
set +e
xvfb-run -a -s "-screen 0 1280x1024x24" mono xunit.console.exe Tests.dll -noshadow -noappdomain 2>&1 | tee /tmp/h8202mt-tests.log
rc=${PIPESTATUS[0]}
set -e
# The summary as a plain line: N passed, N failed.
grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' /tmp/h8202mt-tests.log | tail -1 |
  awk -F'[:,] *' '{ printf "%d passed, %d failed, %d skipped\n", $2-$6-$4-$8, $6+$4, $8 }'
exit "$rc"
