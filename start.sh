#!/usr/bin/env bash
# Starts LoraDemo against the LoRa module stand-in (stubs/LoraModule): builds what is out of date,
# links a pseudo-terminal pair made with socat as /dev/ttyUSB<n> (the program's end, listed in the
# Port box) and a file for the module's end, starts the module there (options such as --adc go to
# it) and the program through stubs/SerialEvents, under Xvfb when there is no display.
set -eu
root=$(cd "$(dirname "$0")" && pwd)
events=$root/stubs/SerialEvents/bin/Debug/net48/SerialEvents.exe
module=$root/stubs/LoraModule/bin/Debug/net48/LoraModule.exe
for project in "$root"/stubs/SerialEvents/SerialEvents.vbproj "$root"/stubs/LoraModule/LoraModule.vbproj; do
  output=$(dirname "$project")/bin/Debug/net48/$(basename "$project" .vbproj).exe
  if [ ! -f "$output" ] || [ -n "$(find "$root/src" "$(dirname "$project")" -newer "$output" \( -name '*.vb' -o -name '*.resx' -o -name '*.vbproj' \) -not -path '*/obj/*')" ]; then
    dotnet build -nologo -v q "$project" >&2
  fi
done
shim=$root/stubs/ptyshim.so
[ "$shim" -nt "$root/stubs/ptyshim.c" ] || gcc -shared -fPIC -O2 -o "$shim" "$root/stubs/ptyshim.c" -ldl

n=0
while [ -e /dev/ttyUSB$n ] || [ -L /dev/ttyUSB$n ]; do n=$((n + 1)); done
port=/dev/ttyUSB$n
far=$(mktemp -d)
socat pty,raw,echo=0,link=$port pty,raw,echo=0,link=$far/module &
pids=$!
trap 'kill $pids 2>/dev/null; rm -rf "$far"' EXIT
while [ ! -e $port ] || [ ! -e "$far/module" ]; do sleep 0.1; done
mono "$module" "$far/module" "$@" &
pids="$pids $!"
echo "Program end of the pty pair: $port" >&2

export MONO_IOMAP=all LD_PRELOAD=$shim
if [ -n "${DISPLAY:-}" ]; then
  mono "$events"
else
  xvfb-run -a -s "-screen 0 1400x900x24" mono "$events"
fi
