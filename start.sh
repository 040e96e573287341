#!/usr/bin/env bash
# Builds the program and the stand-ins of stubs/, starts the web stand-in, and starts the program
# with the stand-ins wired in (under xvfb-run when there is no display).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/IxveRen.vbproj -nologo -v q > /dev/null
bash stubs/setup.sh
mkdir -p stubs/web-data
stubs/bin/web 8931 stubs/web-data > stubs/work/web.log 2>&1 &
web=$!
trap 'kill $web' EXIT
export PATH="$PWD/stubs/bin:$PATH" MONO_IOMAP=all SystemDrive="$PWD/stubs/drive"
export http_proxy=http://127.0.0.1:8931 STANDIN_LOG="$PWD/stubs/work/launches.log"
export JAVALOADER_STATE="${JAVALOADER_STATE:-$PWD/stubs/work/phone}" PLAYBOOK_STATE="${PLAYBOOK_STATE:-$PWD/stubs/work/tablet}"
cd stubs/work
if [ -n "${DISPLAY:-}" ]; then mono ../../src/bin/Debug/net48/IxveRen.exe; else xvfb-run -a mono ../../src/bin/Debug/net48/IxveRen.exe; fi
