#!/usr/bin/env bash
# Builds the launcher, the simulator and the tests into bin/, then runs the tests under Mono on a
# virtual display, with HOME (MyDocuments under Mono) in a folder of their own.
set -uo pipefail
cd "$(dirname "$0")"
dotnet build tests/Tests.vbproj -nologo -v q || exit 1
home=$(mktemp -d)
cd bin
# -noreset: Xvfb resets when its last client leaves, and a simulator that connects then cannot open the display.
HOME="$home" MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24 -noreset" mono xunit.console.exe Tests.dll -noshadow "$@" | tee "$home/out.txt"
status=${PIPESTATUS[0]}
awk -F'[:,]' '/Tests  Total:/ { print $2 - $4 - $6 - $8 " passed, " $4 + $6 " failed, " $8 + 0 " skipped" }' "$home/out.txt"
exit "$status"
