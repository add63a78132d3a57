#!/usr/bin/env bash
# Builds the program, the Windows stand-ins in stubs/ and the tests, then runs all tests. Needs an
# X display (see README.md).
set -euo pipefail
cd "$(dirname "$0")/.."
make -s -C stubs
dotnet build tests/Tests.vbproj
export MONO_IOMAP=all LD_LIBRARY_PATH="$PWD/stubs" PATH="$PWD/stubs:$PATH"
mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/bin/Debug/net48/Tests.dll -parallel none -noappdomain
