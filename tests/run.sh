#!/bin/bash
# Builds the program, its stand-ins and the tests, then runs the tests under Mono.
set -e
cd "$(dirname "$0")/.."
. ./env.sh
dotnet build tests/tests.vbproj -v q -nologo
mono tests/bin/Debug/net48/tests.exe "$@"
