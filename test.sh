#!/usr/bin/env bash
# Builds the program, the stand-ins of stubs/ and the tests, runs the tests under Xvfb and prints
# "N passed, F failed"; exits non-zero when the build fails or a test fails.
set -uo pipefail
cd "$(dirname "$0")"
dotnet build tests/IxveRen.Tests.vbproj -nologo -v q || exit 1
bash stubs/setup.sh || exit 1
export PATH="$PWD/stubs/bin:$PATH" MONO_IOMAP=all
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
xvfb-run -a mono "$runner" tests/bin/Debug/net48/IxveRen.Tests.dll -noappdomain 2>&1 | tee /tmp/ixveren-tests.log
summary=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*' /tmp/ixveren-tests.log | tail -1)
[ -n "$summary" ] || { echo "0 passed, 1 failed"; exit 1; }
read -r total errors failed <<<"$(sed 's/[^0-9 ]//g' <<<"$summary")"
echo "$((total - failed)) passed, $failed failed"
[ "$failed" -eq 0 ] && [ "$errors" -eq 0 ]
