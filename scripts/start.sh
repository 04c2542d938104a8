#!/usr/bin/env bash
# Starts POS under Mono with its stand-ins (and Xvfb on :99 where there is no display).
set -uo pipefail
cd "$(dirname "$0")/.."
export MONO_IOMAP=all LANG=en_US.UTF-8
[ -z "${DISPLAY:-}" ] && export POS_XVFB=1
bash scripts/stand-ins.sh start || exit 1
[ "${POS_XVFB:-}" = 1 ] && export DISPLAY=:99
dotnet build src/POS.vbproj -v q -nologo -clp:ErrorsOnly || exit 1
cd src/bin/Debug && exec mono POS.exe
