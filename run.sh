#!/usr/bin/env bash
# bash run.sh test   builds the program, its tests and the service stand-in, and runs the tests under Xvfb
# bash run.sh start  builds the program and the stand-in, and starts the program
# Both start the WeatherDress.me service stand-in (stubs/WdrService) on WDR_PORT (default 8765) and
# point the program at it through http_proxy.
set -euo pipefail
cd "$(dirname "$0")"
port="${WDR_PORT:-8765}"
case "${1:-}" in
  test) dotnet build tests/WeatherDressme.Tests -c Release -nologo -v q ;;
  start) dotnet build src -c Release -nologo -v q ;;
  *) echo "usage: bash run.sh test|start" >&2; exit 2 ;;
esac
dotnet build stubs/WdrService -c Release -nologo -v q
mono stubs/WdrService/bin/Release/net48/WdrService.exe "$port" &
stub=$!
trap 'kill $stub' EXIT
until (echo > "/dev/tcp/127.0.0.1/$port") 2>/dev/null; do sleep 0.2; done
export http_proxy="http://127.0.0.1:$port" MONO_IOMAP=all
if [ "$1" = test ]; then
  runner="$HOME/.nuget/packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe"
  # A fresh HOME gives the tests a Mono registry of their own, as on a first start. --domain=None runs
  # them in the agent's own domain (MONO_PATH finds their assemblies), where GetEntryAssembly, which
  # "Start with the system" reads, is set.
  HOME="$(mktemp -d)" MONO_PATH=tests/WeatherDressme.Tests/bin/Release/net48 xvfb-run -a mono "$runner" tests/WeatherDressme.Tests/bin/Release/net48/WeatherDressme.Tests.dll --noresult --domain=None
else
  # Windows always has the Run key that "Start with the system" writes to; Mono's registry needs it made.
  mkdir -p "$HOME/.mono/registry/CurrentUser/software/microsoft/windows/currentversion/run"
  mono src/bin/Release/net48/WeatherDressme.exe
fi
