#!/usr/bin/env bash
# Installs what the build and the tests need (Debian, as root), builds, and runs the tests in a virtual display.
set -euo pipefail
cd "$(dirname "$0")/.."
apt-get update -qq
DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mono-runtime mono-devel libmono-system-windows-forms4.0-cil \
  libmono-system-io-compression-filesystem4.0-cil libmono-system-xml-linq4.0-cil xvfb xauth > /dev/null
dotnet build tests/EvreBex.Tests.vbproj
xvfb-run -a env MONO_IOMAP=all mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  tests/bin/Debug/net48/EvreBex.Tests.dll -parallel none
