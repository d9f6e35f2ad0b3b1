#!/usr/bin/env bash
# Installs what is missing (Mono, Xvfb), builds everything and runs the tests under Mono.
set -e
cd "$(dirname "$0")/.."
if ! command -v mono >/dev/null || ! command -v Xvfb >/dev/null; then
  apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y mono-devel xvfb xauth fonts-droid-fallback
fi
dotnet build WindowsApplication1.slnx
if [ -z "$DISPLAY" ]; then exec xvfb-run -a bash "$0"; fi
mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe tests/bin/Debug/net48/WindowsApplication1.Tests.dll
