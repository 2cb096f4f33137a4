#!/usr/bin/env bash
# Builds the program, its tests and the stand-ins, then runs the tests under Mono and Xvfb in a
# scratch folder that is both their current folder and HOME, so that the files they make and the
# settings they save stay out of the user's own.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests -c Release -nologo -v quiet
scratch=$(mktemp -d)
trap 'rm -rf "$scratch"' EXIT
bash stubs/build.sh "$scratch" > /dev/null
runner="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
tests="$PWD/tests/bin/Release/net48/DX4WinStarter.Tests.dll"
cd "$scratch"
status=0
HOME="$scratch" xvfb-run -a mono "$runner" "$tests" -noshadow -parallel none > log.txt 2>&1 || status=$?
cat log.txt
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' log.txt |
  while read -r total errors failed skipped; do
    echo "$((total - failed - skipped)) passed, $((errors + failed)) failed, $skipped skipped"
  done
exit "$status"
