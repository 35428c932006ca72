#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono in a virtual display, in the users'
# culture (pt-BR: decimal comma).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/SisCCoH.Tests.vbproj
export MONO_IOMAP=all
LANG=pt_BR.UTF-8 LC_ALL=pt_BR.UTF-8 xvfb-run -a mono "$HOME/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" tests/bin/Debug/net48/SisCCoH.Tests.dll "$@"
