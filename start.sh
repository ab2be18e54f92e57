#!/bin/bash
# Builds and starts the program under Mono, with PostgreSQL and the vendor stand-in beside it.
set -e
cd "$(dirname "$0")"
. ./env.sh
dotnet build src/calnevel.vbproj -v q -nologo
dotnet build stubs/vendor/vendor.vbproj -v q -nologo
mkdir -p vendor-data
mono stubs/vendor/bin/Debug/net48/vendor.exe 8089 vendor-data &
VENDOR=$!
trap 'kill $VENDOR' EXIT
http_proxy=http://127.0.0.1:8089/ mono src/bin/Debug/net48/calnevel.exe
