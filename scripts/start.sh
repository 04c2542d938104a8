#!/usr/bin/env bash
# Starts POS under Mono with its stand-ins (and Xvfb on :99 where there is no display).
set -uo pipefail
cd "$(dirname "$0")/.."
export MONO_IOMAP=all LANG=en_US.UTF-8
[ -z "${DISPLAY:-}" ] && export POS_XVFB=1
bash scripts/stand-ins.sh start || exit 1
[ "${POS_XVFB:-}" = 1 ] && export DISPLAY=:99
dotnet build src/POS.vbproj -v q -nologo -clp:ErrorsOnly || exit 1
cd src/bin/Debug || exit 1
# The program falls back to the gallery picture C:\Backoffice\Gallery\Empty.jpg (a blank placeholder). Mono opens it
# as a file of that literal name for pictures and through C:/Backoffice/Gallery/ folders for copies.
mkdir -p "C:/Backoffice/Gallery" && cp ../../../scripts/Empty.jpg "C:/Backoffice/Gallery/Empty.jpg" && cp ../../../scripts/Empty.jpg 'C:\Backoffice\Gallery\Empty.jpg'
exec mono POS.exe
