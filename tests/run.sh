#!/usr/bin/env bash
# Builds the program, the unit's stand-in, the COM-port library and the tests, then runs the
# tests under Xvfb with the COM-port library preloaded, and closes with "N passed, N failed".
set -eo pipefail
root=$(cd "$(dirname "$0")/.." && pwd)
dotnet build "$root/tests/LiftCom900.Tests.vbproj" -c Release -nologo -v q
mkdir -p "$root/stubs/bin"
gcc -shared -fPIC -o "$root/stubs/bin/libcomport.so" "$root/stubs/comport.c" -ldl
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: *//')
# Mono's file dialog falls back to ~/Desktop when the folder it remembers is gone, and stays open without it
mkdir -p "$HOME/Desktop"
cd "$root/tests/bin/Release/net48"
status=0
LD_PRELOAD="$root/stubs/bin/libcomport.so" xvfb-run -a -s "-screen 0 1280x1024x24" \
  mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" LiftCom900.Tests.dll \
  -noshadow -parallel none "$@" 2>&1 | tee run.log || status=$?
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' run.log |
  { read -r total errors failed skipped && echo "$((total - errors - failed - skipped)) passed, $((errors + failed)) failed, $skipped skipped"; }
exit $status
