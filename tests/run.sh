#!/bin/sh
# Installs what the tests need (Mono, its Windows Forms, Xvfb), builds the program and its tests,
# and runs them with xunit's console runner on Mono under Xvfb.
set -e
cd "$(dirname "$0")/.."
apt-get update -qq
DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mono-devel libmono-system-windows-forms4.0-cil xvfb xauth >/dev/null
dotnet build tests
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
cd tests/bin/Debug/net48
MONO_IOMAP=all xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" KeyInjectionTool.Tests.dll
