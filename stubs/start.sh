#!/usr/bin/env bash
# Starts TordaRio against the drive stand-in: builds the tool, the stand-in and the serial-line
# preload, makes the virtual cable (a socat pty pair, the tool's end linked as /dev/ttyS90),
# starts the stand-in on the other end, then the tool (under Xvfb when there is no display).
# The line and the stand-in stop when the tool ends. The stand-in's log: stubs/drive/drive.log.
set -eu
here=$(cd "$(dirname "$0")" && pwd)
root=$(dirname "$here")
port=${TORDARIO_PORT:-/dev/ttyS90}
far=/tmp/tordario-drive-end
dotnet build -nologo -v q "$root/src/TordaRio.vbproj" >/dev/null
dotnet build -nologo -v q "$here/drive/Drive.vbproj" >/dev/null
mkdir -p "$here/serial-line/bin"
gcc -shared -fPIC -O2 -o "$here/serial-line/bin/libserialline.so" "$here/serial-line/serial_line.c" -ldl
export LD_PRELOAD="$here/serial-line/bin/libserialline.so"
export MONO_IOMAP=all
socat pty,raw,echo=0,link="$port" pty,raw,echo=0,link="$far" &
line=$!
trap 'kill $drive $line 2>/dev/null || true' EXIT
while [ ! -e "$port" ] || [ ! -e "$far" ]; do sleep 0.1; done
mono "$here/drive/bin/Debug/Drive.exe" "$far" "${TORDARIO_DRIVE_DATA:-$here/drive/drive.dat}" >"$here/drive/drive.log" 2>&1 &
drive=$!
if [ -n "${DISPLAY:-}" ]; then
  mono "$root/src/bin/Debug/TordaRio.exe"
else
  xvfb-run -a -s "-screen 0 1400x1000x24" mono "$root/src/bin/Debug/TordaRio.exe"
fi
