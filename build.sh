#!/bin/bash
# Builds the program, the stand-ins under stubs/ and the tests into bin/.
set -e
cd "$(dirname "$0")"
dotnet build EltaTor.slnx -nologo -v q "$@"
