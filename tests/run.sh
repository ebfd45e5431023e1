#!/usr/bin/env bash
# Builds the program, the device stand-in and the tests, then runs the tests under Mono in Xvfb.
# The tests start the stand-in themselves; the preload library lets Mono open its pseudo-terminal.
set -eu
cd "$(dirname "$0")/.."
mkdir -p tests/bin
gcc -shared -fPIC -o tests/bin/ptyserial.so stubs/ptyserial.c -ldl
dotnet build tests/EZ3Tool.Tests.vbproj -nologo -v q
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
set +e
xvfb-run -a env LD_PRELOAD="$PWD/tests/bin/ptyserial.so" mono "$runner" tests/bin/Debug/net48/EZ3Tool.Tests.dll -parallel none -noshadow | tee tests/bin/xunit.log
status=${PIPESTATUS[0]}
sed -n 's/.*Total: \([0-9]*\), Errors: [0-9]*, Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3/p' tests/bin/xunit.log |
    while read -r total failed skipped; do echo "tests: $((total - failed - skipped)) passed, $failed failed"; done
exit "$status"
