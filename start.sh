#!/usr/bin/env bash
# Builds (when needed) and starts the program under Mono with the Japanese settings it expects.
set -euo pipefail
cd "$(dirname "$0")"
[ -f IRYO/src/bin/Debug/IRYO.exe ] || dotnet build IRYO/src/IRYO.vbproj
cd IRYO/src/bin/Debug
export MONO_IOMAP=all LANG=ja_JP.UTF-8 LC_ALL=ja_JP.UTF-8
exec mono IRYO.exe "$@"
