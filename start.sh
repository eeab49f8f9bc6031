#!/usr/bin/env bash
# Builds WelbeVan, starts the database stand-in on 127.0.0.1:18471, runs the program against it,
# and stops the stand-in when the program exits.
set -e
cd "$(dirname "$0")"
dotnet build src/WelbeVan.vbproj -v q -nologo
dotnet build stubs/FirebaseServer/FirebaseServer.vbproj -v q -nologo
mono stubs/FirebaseServer/bin/Debug/net48/FirebaseServer.exe 18471 &
server=$!
trap 'kill $server' EXIT
sleep 1
WELBEVAN_DATABASE=http://127.0.0.1:18471/ MONO_IOMAP=all mono src/bin/Debug/net48/WelbeVan.exe
