#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, then runs every test under Mono and Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/PhoenixWindowsCustomizer.Tests.vbproj
for out in src/bin/Debug/net48 tests/bin/Debug/net48; do
    gcc -shared -fPIC -o "$out/libuser32.so" stubs/user32.c
done
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
export MONO_IOMAP=all PATH="$PWD/stubs:$PATH" XDG_DATA_HOME="$(mktemp -d)"
cd tests/bin/Debug/net48
log="$(mktemp)"
xvfb-run -a mono "$runner" PhoenixWindowsCustomizer.Tests.dll -parallel none -noshadow "$@" | tee "$log"
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' "$log" |
    { read -r total errors failed skipped; echo "$((total - errors - failed - skipped)) passed, $((errors + failed)) failed, $skipped skipped"; }
