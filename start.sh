#!/usr/bin/env bash
# Starts PrineTec: its MariaDB first (with the schema) when it is not running, then the program.
set -e
cd "$(dirname "$0")"
./install.sh
db/server.sh prinetec
./printer.sh
dotnet build src -nologo -v quiet
# The installer stand-in goes where the program starts it from: its working directory.
dotnet build stubs/AUTOinstall -nologo -v quiet -o src/bin/Debug/net48
cd src/bin/Debug/net48
LANG=en_US.UTF-8 MONO_IOMAP=all exec mono PrineTec.exe
