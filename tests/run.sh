#!/bin/bash
# Builds the program, the controller stand-in and the tests, then runs the tests under Xvfb.
set -e
cd "$(dirname "$0")/.."
dotnet build -nologo -v q stubs/Controller/Controller.vbproj
dotnet build -nologo -v q tests/KapazitiveTastatur.Tests.vbproj
runner=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
xvfb-run -a -s "-screen 0 1024x768x24" mono "$runner" tests/bin/Debug/net48/KapazitiveTastatur.Tests.dll -noappdomain "$@"
