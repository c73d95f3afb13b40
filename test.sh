#!/usr/bin/env bash
# Installs what the build and the tests need (Debian's mono-complete, xvfb and gcc), builds every
# part and runs every test suite; the last line sums them up as "N passed, N failed".
set -u
cd "$(dirname "$0")"
export DEBIAN_FRONTEND=noninteractive MONO_IOMAP=all DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null || ! command -v gcc >/dev/null; then
  { apt-get update && apt-get install -y mono-complete xvfb xauth gcc; } >/dev/null || exit 1
fi
# The Ethernet stand-in board that the NorsaDex tests' App.config names.
python3 stubs/ethernet-board/board.py 5025 &
board=$!
trap 'kill $board 2>/dev/null' EXIT
mkdir -p stubs/windows-hid/bin
gcc -shared -fPIC -o stubs/windows-hid/bin/libwindowshid.so stubs/windows-hid/windows_hid.c || exit 1
for project in 002_NorsaDex/tests/NorsaDex.Tests.vbproj 002_NorsaDex/example/NorsaDexExample.vbproj 001_DalraRa/tests/DalraRa.Tests.vbproj 004_ZalneVel/tests/ZalneVel.Tests.vbproj; do
  dotnet build -nologo -v q "$project" || exit 1
done
passed=0 failed=0
# Runs one suite and adds up its closing counts; a suite that ends without them counts as a failure.
suite() {
  local log counts; log=$(mktemp)
  "$@" >"$log" 2>&1; cat "$log"
  counts=$(sed -nE 's/^([0-9]+) passed, ([0-9]+) failed$/\1 \2/p; s/.*Failed: +([0-9]+), Passed: +([0-9]+).*/\2 \1/p' "$log" | tail -n 1)
  rm -f "$log"
  if [ -z "$counts" ]; then failed=$((failed + 1)); return; fi
  set -- $counts; passed=$((passed + $1)); failed=$((failed + $2))
}
suite xvfb-run -a mono 002_NorsaDex/tests/bin/Debug/net48/NorsaDex.Tests.exe
suite xvfb-run -a mono 001_DalraRa/tests/bin/Debug/net48/DalraRa.Tests.exe
suite xvfb-run -a mono 004_ZalneVel/tests/bin/Debug/net48/ZalneVel.Tests.exe
suite dotnet test -nologo 003_DemoUSBConsole/tests/DemoUSBConsole.Tests.csproj
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ]
