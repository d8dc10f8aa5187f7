#!/usr/bin/env bash
# Builds one program and starts it from the repository root: ./start.sh NNN_name
set -e
cd "$(dirname "$0")"
program=${1:?usage: ./start.sh NNN_name}
dotnet build "$program"/src/*.??proj -nologo -v quiet
if [ "$program" = 002_exam10caseStudy ]; then bash stubs/printer.sh; fi
MONO_IOMAP=all exec mono "$program"/src/bin/Debug/net48/*.exe
