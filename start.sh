#!/usr/bin/env bash
# The README's start command: builds the program and opens its window, under Xvfb where there is no display.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src -v q -nologo
if [ -n "${DISPLAY:-}" ]; then
    exec mono src/bin/Debug/net48/BugofChineseColumnHeader.exe
fi
exec xvfb-run -a -s "-screen 0 1024x768x24" mono src/bin/Debug/net48/BugofChineseColumnHeader.exe
