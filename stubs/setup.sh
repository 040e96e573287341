#!/usr/bin/env bash
# Builds the stand-ins of stubs/ and lays them out:
#   stubs/bin     JavaLoader.exe, java.exe, cmd, adb, explorer and web, to put on PATH
#   stubs/drive   the Windows drive that SystemDrive names (Application Loader, Desktop Manager,
#                 RIM's Loader Files folder for OS folders)
#   stubs/work    the folder the program runs in, with lib\BBSAK.exe and lib\BBMCP.exe
set -e
cd "$(dirname "$0")"
dotnet build Programs/Stubs.vbproj -nologo -v q -o Programs/out > /dev/null
rim="drive/Program Files/Common Files/Research In Motion"
mkdir -p bin work/lib "$rim/AppLoader" "$rim/Shared/Loader Files" "drive/Program Files/Research In Motion/BlackBerry Desktop"
place() { printf '#!/bin/sh\nexec mono "%s" "%s" "$@"\n' "$PWD/Programs/out/Stubs.exe" "$(basename "$1")" > "$1"; chmod +x "$1"; }
for name in JavaLoader.exe java.exe cmd adb explorer web; do place "bin/$name"; done
place "$rim/AppLoader/Loader.exe"
place "drive/Program Files/Research In Motion/BlackBerry Desktop/DesktopMgr.exe"
place work/lib/BBSAK.exe
place work/lib/BBMCP.exe
