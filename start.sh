#!/usr/bin/env bash
# The README's start command: builds the program, starts the stand-in SQL Server where it is not running, and opens the window, under Xvfb where there is no display.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src -v q -nologo
bash stubs/SqlServer/start.sh > /dev/null
display=()
[ -n "${DISPLAY:-}" ] || display=(xvfb-run -a -s "-screen 0 1024x768x24")
exec "${display[@]}" mono src/bin/Debug/net48/BugofChineseColumnHeader.exe
