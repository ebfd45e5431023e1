#!/usr/bin/env bash
# Builds the program and the device stand-in (stubs/), starts the stand-in on a pseudo-terminal
# pair and then the program under Mono, in Xvfb where there is no display.
set -eu
cd "$(dirname "$0")"
dir=$(mktemp -d /tmp/ez3-XXXXXX)
gcc -shared -fPIC -o "$dir/ptyserial.so" stubs/ptyserial.c -ldl
dotnet build src/EZ3Tool.vbproj -nologo -v q
dotnet build stubs/EZ3Sim/EZ3Sim.vbproj -nologo -v q
export LD_PRELOAD="$dir/ptyserial.so"
trap 'kill $(jobs -p) 2>/dev/null' EXIT
socat pty,raw,echo=0,link="$dir/app" pty,raw,echo=0,link="$dir/sim" &
until [ -e "$dir/sim" ]; do sleep 0.1; done
mono stubs/EZ3Sim/bin/Debug/net48/EZ3Sim.exe "$dir/sim" > "$dir/sim.log" &
echo "Port to type into the program's port box: $dir/app"
echo "What the stand-in receives: $dir/sim.log"
if [ -n "${DISPLAY:-}" ]; then
    mono src/bin/Debug/net48/EZ3Tool.exe
else
    xvfb-run -a mono src/bin/Debug/net48/EZ3Tool.exe
fi
