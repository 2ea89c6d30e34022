#!/usr/bin/env bash
# bash run.sh test   builds the program and its tests, and runs the tests under Xvfb
# bash run.sh start  builds the program and starts it
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
case "${1:-}" in
  test)
    dotnet build tests/WeatherDressme.Tests -c Release -nologo -v q
    runner="$HOME/.nuget/packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe"
    # A fresh HOME gives the tests a Mono registry of their own, as on a first start.
    HOME="$(mktemp -d)" xvfb-run -a mono "$runner" tests/WeatherDressme.Tests/bin/Release/net48/WeatherDressme.Tests.dll --noresult
    ;;
  start)
    dotnet build src -c Release -nologo -v q
    mono src/bin/Release/net48/WeatherDressme.exe
    ;;
  *) echo "usage: bash run.sh test|start" >&2; exit 2 ;;
esac
