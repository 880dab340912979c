#!/usr/bin/env bash
# The README's test command: installs what is missing, builds the program and its tests, runs the tests under Mono and Xvfb.
set -euo pipefail
cd "$(dirname "$0")/.."
packages="mono-devel libgdiplus xvfb xauth xdotool fonts-wqy-zenhei"
if ! dpkg -s $packages >/dev/null 2>&1; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $packages >/dev/null
fi
dotnet build tests/BugofChineseColumnHeader.Tests -v q -nologo
server=$(bash stubs/SqlServer/start.sh)
trap '[ -z "$server" ] || kill "$server"' EXIT
xvfb-run -a -s "-screen 0 1024x768x24" mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/BugofChineseColumnHeader.Tests/bin/Debug/net48/BugofChineseColumnHeader.Tests.dll -parallel none
