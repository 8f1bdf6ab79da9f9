#!/usr/bin/env bash
# Builds both parts and the stand-ins, then runs every test with xunit's console runner under
# Mono, in a virtual X display, with a HOME of its own (Mono keeps the registry under it).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build BackEnd.slnx
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
HOME="$(mktemp -d)" xvfb-run -a mono "$runner" \
    001_CheckOutlookRunning/tests/bin/Debug/net48/CheckOutlookRunning.Tests.dll \
    002_LanviNor/tests/bin/Debug/net48/LanviNor.Tests.dll
