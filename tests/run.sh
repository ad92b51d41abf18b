#!/usr/bin/env bash
# The README's test command: installs what is missing (Debian's Mono and Xvfb), builds the program,
# its tests and the device stand-in, starts the stand-in, and runs the tests under Xvfb.
set -e
cd "$(dirname "$0")/.."
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mono-devel libmono-system-windows-forms4.0-cil xvfb xauth >/dev/null
fi
dotnet build -nologo -v q -c Release tests/ZalnoTro.Tests.vbproj
dotnet build -nologo -v q -c Release stubs/Device/ZalnoTroDevice.vbproj
rm -rf /tmp/zalnotro && mkdir -p /tmp/zalnotro
mono stubs/Device/bin/Release/net48/ZalnoTroDevice.exe --ids 1,2 > /tmp/zalnotro/device.out 2>&1 &
device=$!
trap 'kill $device' EXIT
for i in $(seq 100); do grep -q ready /tmp/zalnotro/device.out && break; sleep 0.1; done
packages=$(dotnet nuget locals global-packages --list | sed 's/^[^:]*: *//')
MONO_IOMAP=all xvfb-run -a -s "-screen 0 1400x900x24" \
  mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" tests/bin/Release/net48/ZalnoTro.Tests.dll "$@"
