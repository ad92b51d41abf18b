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
# Each run's own folder, serial link and ports, so that runs can go on side by side.
export ZALNOTRO_RUN_DIR=${ZALNOTRO_RUN_DIR:-/tmp/zalnotro} ZALNOTRO_CONTROL_PORT=${ZALNOTRO_CONTROL_PORT:-8061}
export ZALNOTRO_HID_DIR=$ZALNOTRO_RUN_DIR/hid
rm -rf "$ZALNOTRO_RUN_DIR" && mkdir -p "$ZALNOTRO_RUN_DIR"
mono stubs/Device/bin/Release/net48/ZalnoTroDevice.exe --ids 1,2 --log "$ZALNOTRO_RUN_DIR/device.log" \
  --serial "${ZALNOTRO_SERIAL:-/dev/ttyUSB0}" --tcp-port "${ZALNOTRO_TCP_PORT:-8060}" \
  --control-port "$ZALNOTRO_CONTROL_PORT" > "$ZALNOTRO_RUN_DIR/device.out" 2>&1 &
device=$!
trap 'kill $device' EXIT
for i in $(seq 100); do grep -q ready "$ZALNOTRO_RUN_DIR/device.out" && break; sleep 0.1; done
packages=$(dotnet nuget locals global-packages --list | sed 's/^[^:]*: *//')
MONO_IOMAP=all xvfb-run -a -s "-screen 0 1400x900x24" \
  mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" tests/bin/Release/net48/ZalnoTro.Tests.dll "$@"
