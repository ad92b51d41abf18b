#!/usr/bin/env bash
# The README's start command: builds what is not built, starts the device stand-in if none runs,
# then the program in the current folder (under xvfb-run when there is no DISPLAY).
set -e
root="$(cd "$(dirname "$0")" && pwd)"
exe="$root/src/bin/Release/net48/ZalnoTro.exe"
device="$root/stubs/Device/bin/Release/net48/ZalnoTroDevice.exe"
[ -f "$exe" ] || dotnet build -nologo -v q -c Release "$root/src/ZalnoTro.vbproj"
[ -f "$device" ] || dotnet build -nologo -v q -c Release "$root/stubs/Device/ZalnoTroDevice.vbproj"
if ! pgrep -f ZalnoTroDevice.exe >/dev/null; then
  mkdir -p /tmp/zalnotro
  mono "$device" --ids 1,2 > /tmp/zalnotro/device.out 2>&1 &
  sleep 2
fi
export MONO_IOMAP=all
if [ -n "$DISPLAY" ]; then
  exec mono "$exe"
fi
exec xvfb-run -a -s "-screen 0 1400x900x24" mono "$exe"
