#!/usr/bin/env bash
# Builds the library and its tests, then runs the tests under Mono. Installs Mono and libgdiplus
# from Debian's packages where they are missing.
set -euo pipefail
cd "$(dirname "$0")"
if ! dpkg -s mono-devel libgdiplus >/dev/null 2>&1; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y mono-devel libgdiplus
fi
dotnet build tests/MelriZa.Tests.vbproj
runner=$(dotnet msbuild tests/MelriZa.Tests.vbproj -getProperty:Pkgxunit_runner_console)
mono "$runner/tools/net472/xunit.console.exe" tests/bin/Debug/net48/MelriZa.Tests.dll
