#!/usr/bin/env bash
# Builds the winmm stand-in, the library, its tests and its example, then runs the tests under
# Mono one at a time (libgdiplus is not reliable from several threads at once). Installs Mono,
# libgdiplus and gcc from Debian's packages where they are missing.
set -euo pipefail
cd "$(dirname "$0")"
if ! dpkg -s mono-devel libgdiplus gcc >/dev/null 2>&1; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y mono-devel libgdiplus gcc
fi
gcc -shared -fPIC -Wall -o stubs/winmm/libwinmm.so stubs/winmm/winmm.c
dotnet build tests/MelriZa.Tests.vbproj
dotnet build example/MelriZa.Example.vbproj
runner=$(dotnet msbuild tests/MelriZa.Tests.vbproj -getProperty:Pkgxunit_runner_console)
LD_LIBRARY_PATH="$PWD/stubs/winmm" mono "$runner/tools/net472/xunit.console.exe" tests/bin/Debug/net48/MelriZa.Tests.dll -parallel none
