#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, then runs the tests under Mono.
# Needs a display (DISPLAY); .ci/run starts Xvfb for it.
set -eu
root=$(cd "$(dirname "$0")/.." && pwd)
bash "$root/stubs/build.sh"
dotnet build "$root/tests/htmltageditor.Tests.vbproj" -nologo -v q
runner=$(ls "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
export HOME=$(mktemp -d) MONO_IOMAP=all PATH="$root/stubs:$PATH" LD_LIBRARY_PATH="$root/stubs${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}"
export HTMLTAG_STUB_LOG="$HOME/stubs.log" MONO_HELP_VIEWER=true
cd "$root/tests/bin/Debug/net48"
# A dialog that no test answers would wait for ever: stop the run instead.
timeout 1200 mono "$runner" htmltageditor.Tests.dll -noappdomain "$@"
