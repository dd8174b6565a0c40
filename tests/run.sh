#!/usr/bin/env bash
# Builds the tool, the drive stand-in, the serial-line preload and the tests, then runs the tests
# under Mono and Xvfb with the preload. Ends with a line 'N passed, N failed'.
set -u
cd "$(dirname "$0")/.."
dotnet build -nologo -v q tests/TordaRio.Tests.vbproj || exit 1
mkdir -p stubs/serial-line/bin
gcc -shared -fPIC -O2 -o stubs/serial-line/bin/libserialline.so stubs/serial-line/serial_line.c -ldl || exit 1
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
LD_PRELOAD="$PWD/stubs/serial-line/bin/libserialline.so" MONO_IOMAP=all \
  xvfb-run -a -s "-screen 0 1400x1000x24" mono "$runner" tests/bin/Debug/TordaRio.Tests.dll -noappdomain -parallel none "$@" | tee /tmp/tordario-tests.log
status=${PIPESTATUS[0]}
summary=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*' /tmp/tordario-tests.log | tail -1)
total=$(echo "$summary" | sed 's/Total: \([0-9]*\).*/\1/'); errors=$(echo "$summary" | sed 's/.*Errors: \([0-9]*\).*/\1/'); failed=$(echo "$summary" | sed 's/.*Failed: \([0-9]*\)/\1/')
echo "$(( ${total:-0} - ${errors:-0} - ${failed:-0} )) passed, $(( ${failed:-0} + ${errors:-0} )) failed"
exit $status
