#!/usr/bin/env bash
# Starts the stand-in SQL Server in the background where it is not already listening, and prints its process id
# (nothing where it was already running). First points the program's dbserver.example at this machine (as root).
set -euo pipefail
cd "$(dirname "$0")"
grep -qx '127.0.0.1 dbserver.example' /etc/hosts || { [ -z "$(tail -c1 /etc/hosts)" ] || echo; echo '127.0.0.1 dbserver.example'; } >> /etc/hosts
listening() { (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; }
listening && exit 0
dotnet build -v q -nologo >&2
setsid dotnet bin/Debug/net10.0/SqlServer.dll > server.log 2>&1 < /dev/null &
echo $!
for i in $(seq 150); do listening && exit 0; sleep 0.2; done
echo "The stand-in SQL Server did not start: see stubs/SqlServer/server.log" >&2
exit 1
