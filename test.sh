#!/usr/bin/env bash
# Builds everything and runs the tests with xunit's console runner under Mono, in a virtual display.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build LanraNixTaxSoftware.slnx -v q -nologo
cd tests/bin/Debug/net48
MONO_IOMAP=all xvfb-run -a mono "$HOME/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" LanraNixTaxSoftware.Tests.dll -noshadow "$@"
