#!/usr/bin/env bash
# Builds the native stand-ins (libshell32.so, libwinmm.so) beside their sources.
set -eu
cd "$(dirname "$0")"
gcc -shared -fPIC -o libshell32.so shell32.c
gcc -shared -fPIC -o libwinmm.so winmm.c
