#!/usr/bin/env bash
# Starts the program: builds it, puts the shipped data into "MeldaLor ERC 5.0" under the Documents folder ($HOME under Mono)
# where it is not there yet, starts the data-service stand-in on this machine, points the program's addresses at it and runs
# the program on the display ($DISPLAY, or a new Xvfb display when there is none).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build DALVIVIO.sln -c Release -nologo -v q
out=src/bin/Release/net48
base="$HOME/MeldaLor ERC 5.0"
mkdir -p "$base"
for f in "$out"/Data/*; do
  [ -e "$base/$(basename "$f")" ] || cp "$f" "$base/"
done
port="${DATA_SERVICE_PORT:-8642}"
mono stubs/DataServiceStandIn/bin/Release/net48/DataServiceStandIn.exe "$port" "$out/Data" 86400 $$ &
server=$!
trap 'kill $server 2>/dev/null || true' EXIT
sed -i "s#http://203\.0\.113\.10/#http://127.0.0.1:$port/#g" "$out/DALVIVIO.exe.config"
cd "$out"
if [ -n "${DISPLAY:-}" ]; then
  MONO_IOMAP=all mono DALVIVIO.exe
else
  MONO_IOMAP=all xvfb-run -a mono DALVIVIO.exe
fi
