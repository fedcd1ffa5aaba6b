#!/usr/bin/env bash
# Builds, starts the SQL Server stand-in with the ERP31 schema on the port of ERP31ConnectionString,
# runs the example (under Xvfb when there is no display) with the language given (EN or VN), and
# stops the stand-in when the example ends.
set -eu
cd "$(dirname "$0")/.."
dotnet build -nologo -v q stubs/SqlServer/SqlServer.vbproj
dotnet build -nologo -v q example/Example.vbproj
port=$(sed -n 's/.*Data Source=127\.0\.0\.1,\([0-9]*\);.*/\1/p' src/app.config | head -n 1)
mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe src/Database/ERP31.sql "$port" &
server=$!
trap 'kill $server' EXIT
for _ in $(seq 50); do (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null && break; sleep 0.2; done
if [ -n "${DISPLAY:-}" ]; then
  mono example/bin/Debug/net48/Example.exe "$@"
else
  xvfb-run -a mono example/bin/Debug/net48/Example.exe "$@"
fi
