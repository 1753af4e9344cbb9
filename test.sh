#!/usr/bin/env bash
# Builds the three parts, the stand-ins and the tests, and runs the tests under Mono with a display.
set -uo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all LANG=ja_JP.UTF-8 LC_ALL=ja_JP.UTF-8 DOTNET_CLI_UI_LANGUAGE=en
out=$(mktemp)
timeout 1800 xvfb-run -a dotnet test tests/IRYO.Tests.vbproj --logger "console;verbosity=normal" "$@" 2>&1 | tee "$out"
rc=${PIPESTATUS[0]}
passed=$(grep -oP '^\s*Passed:\s*\K\d+' "$out" | tail -1)
failed=$(grep -oP '^\s*Failed:\s*\K\d+' "$out" | tail -1)
echo "tests: ${passed:-0} passed, ${failed:-0} failed"
rm -f "$out"
exit "$rc"
