#!/bin/bash
# Builds the program, its stand-ins and the tests, then runs the tests under Mono.
set -e
cd "$(dirname "$0")/.."
. ./env.sh
dotnet build tests/tests.vbproj -v q -nologo
# The tests empty the databases; dropping them first makes the program create them again from
# the schema scripts as they are now.
dropdb --if-exists test11 && dropdb --if-exists test12
mono tests/bin/Debug/net48/tests.exe "$@"
