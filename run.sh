#!/usr/bin/env bash
# Builds and runs the project: bash run.sh test | start | example (see README.md).
set -eu
cd "$(dirname "$0")"
export MONO_IOMAP=all
case "${1:-}" in
  test)
    runner="$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
    for project in 001_WindowsApplication1/tests 001_WindowsApplication1/example 002_WindowsApplication1/tests; do
      dotnet build --nologo -v q "$project"
    done
    status=0
    for part in 001_WindowsApplication1 002_WindowsApplication1; do
      mono "$runner" "$part/tests/bin/Debug/net48/WindowsApplication1.Tests.dll" -parallel none || status=1
    done
    exit $status
    ;;
  start)
    dotnet build --nologo -v q 002_WindowsApplication1/src
    cd 002_WindowsApplication1/src/bin/Debug/net48
    [ -f TRI.mdb ] || sqlite3 TRI.mdb < ../../../TRI.sql
    exec mono WindowsApplication1.exe
    ;;
  example)
    dotnet build --nologo -v q 001_WindowsApplication1/example
    exec mono 001_WindowsApplication1/example/bin/Debug/net48/Example.exe
    ;;
  *)
    echo "usage: bash run.sh test | start | example" >&2
    exit 2
    ;;
esac
