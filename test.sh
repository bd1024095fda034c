#!/usr/bin/env bash
# Builds the program, its libraries, the stubs and the tests, then runs the tests under Mono inside Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build DALVIVIO.sln -c Release -nologo -v q
runner="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
home="$(mktemp -d)"
trap 'rm -rf "$home"' EXIT
# The program keeps its data under the Documents folder, which is $HOME under Mono: the tests get a fresh one.
set +e
HOME="$home" MONO_IOMAP=all xvfb-run -a mono "$runner" tests/bin/Release/net48/DALVIVIO.Tests.dll -noshadow -parallel none "$@" | tee "$home/xunit.out"
status=${PIPESTATUS[0]}
set -e
awk '/Total: [0-9]+/ { gsub(",", ""); for (i = 1; i <= NF; i++) { if ($i == "Total:") t += $(i+1); if ($i == "Failed:") f += $(i+1); if ($i == "Errors:") e += $(i+1); if ($i == "Skipped:") s += $(i+1) } }
     END { printf "%d passed, %d failed\n", t - f - s, f + e; exit (f + e > 0 || t == 0) }' "$home/xunit.out"
exit "$status"
