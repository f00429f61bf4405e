#!/usr/bin/env bash
# Builds HTMLTAG EDITOR and its stand-ins, then starts it under Mono from its run folder
# (the build output, holding template/, temp/ and help.chm).
set -eu
root=$(cd "$(dirname "$0")" && pwd)
bash "$root/stubs/build.sh"
dotnet build "$root/src/htmltageditor.vbproj" -nologo -v q
export MONO_IOMAP=all MONO_HELP_VIEWER="${MONO_HELP_VIEWER:-xchm}" PATH="$root/stubs:$PATH" LD_LIBRARY_PATH="$root/stubs${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}"
cd "$root/src/bin/Debug/net48"
exec mono htmltageditor.exe "$@"
