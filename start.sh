#!/usr/bin/env bash
# Starts ActConverter under Mono, with the SQL Server stand-in of stubs/ on 127.0.0.1:14330
# (started here when nothing listens there; its database is ~/.actconvert.db).
# Arguments go to the program: a pattern ID runs that pattern's registered files unattended.
set -e
cd "$(dirname "$0")"
dotnet build -v q -nologo stubs/SqlServerStub >/dev/null
dotnet build -v q -nologo src >/dev/null
if ! (exec 3<>/dev/tcp/127.0.0.1/14330) 2>/dev/null; then
    mono stubs/SqlServerStub/bin/Debug/net48/SqlServerStub.exe 14330 ~/.actconvert.db src/actconvert.sql &
    sleep 2
fi
MONO_IOMAP=all exec mono src/bin/Debug/net48/ActConverter.exe "$@"
