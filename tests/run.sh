#!/bin/bash
# Builds the program and its tests, and runs the tests on a virtual display, with the modem-lines
# shim of the board stand-in preloaded (the tests play the board on a socat pty pair).
set -e
root=$(cd "$(dirname "$0")/.." && pwd)
gcc -shared -fPIC -o "$root/stubs/modem_lines.so" "$root/stubs/modem_lines.c" -ldl
dotnet build "$root/tests/WindowsApplication1.Tests.vbproj" -nologo -v q
xvfb-run -a env LD_PRELOAD="$root/stubs/modem_lines.so" mono \
    "$HOME/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    "$root/tests/bin/Debug/net48/WindowsApplication1.Tests.exe" -noappdomain -parallel none "$@"
