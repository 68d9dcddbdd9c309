#!/bin/sh
# Builds both programs, the stand-ins in stubs/ and the tests; "./build.sh test" then runs all
# tests under Mono, on a virtual display when none is set. That display must not reset when its
# last window closes: a program that connects while it resets is turned away.
set -e
cd "$(dirname "$0")"
dotnet build tests/Tests.vbproj -nologo -v quiet
make -s -C stubs/native
if [ "$1" = test ]; then
    runner=$(find ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472 -name xunit.console.exe)
    if [ -z "$DISPLAY" ]; then
        exec xvfb-run -a -s "-screen 0 1024x768x24 -noreset" mono "$runner" tests/bin/Debug/net48/Tests.dll -parallel none -appdomains denied
    fi
    exec mono "$runner" tests/bin/Debug/net48/Tests.dll -parallel none -appdomains denied
fi
