#!/usr/bin/env bash
# Builds the stand-ins for DX4Win and VSPE (Standin.vb) as native executables named as the real
# programs, so that Process.GetProcessesByName finds them: DIR/C:/dx4w903/dx4win.exe, where the
# starter's Shell call runs it when DIR is the current folder, and DIR/VSPEmulator.exe. Mono's
# Shell first looks for the path as one file name, backslashes included, so a link of that name
# points at the stand-in too.
# Usage: bash stubs/build.sh DIR
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
dest=$(mkdir -p "$1" && cd "$1" && pwd)
dotnet build "$here/Standin.vbproj" -c Release -nologo -v quiet -o "$here/bin/out"
mkdir -p "$dest/C:/dx4w903"
for exe in "$dest/C:/dx4w903/dx4win.exe" "$dest/VSPEmulator.exe"; do
  mkbundle --simple --no-machine-config --no-config -o "$exe" "$here/bin/out/Standin.exe" > /dev/null
done
ln -sf "C:/dx4w903/dx4win.exe" "$dest/C:\\dx4w903\\dx4win.exe"
