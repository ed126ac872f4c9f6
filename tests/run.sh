#!/bin/bash
# Builds both programs, the stand-ins and the tests, then runs the tests under Mono and Xvfb.
set -e
cd "$(dirname "$0")/.."
dotnet build tests/Tests.vbproj -nologo -v q
runner=$(ls "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
export MONO_IOMAP=all PATH="$PWD/stubs:$PATH"
# A home of its own keeps the tests' registry, trial store and application data apart from the user's.
export HOME=$(mktemp -d)
cd tests/bin/Debug/net48
xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" Tests.dll -parallel none "$@"
