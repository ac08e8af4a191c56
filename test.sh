#!/bin/sh
# Builds all the parts and runs all the tests under Mono inside Xvfb; fails when a build or a test fails.
set -e
cd "$(dirname "$0")"
dotnet build uniKode.slnx
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/*/bin/Debug/net48/*.Tests.dll -noshadow -parallel none
