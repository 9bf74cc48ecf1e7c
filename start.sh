#!/usr/bin/env bash
# Builds the program and its desktop stand-in, then starts it under Mono from the current folder.
set -euo pipefail
here="$(cd "$(dirname "$0")" && pwd)"
dotnet build "$here/src/PhoenixWindowsCustomizer.vbproj" >&2
gcc -shared -fPIC -o "$here/src/bin/Debug/net48/libuser32.so" "$here/stubs/user32.c"
export MONO_IOMAP=all PATH="$here/stubs:$PATH"
exec mono "$here/src/bin/Debug/net48/PhoenixCustomizer.exe" "$@"
