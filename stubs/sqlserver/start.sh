#!/bin/bash
# Stand-in für Microsoft SQL Server für die Tests und Läufe dieses Projekts: startet den gebauten TDS/SQLite-Server
# im Hintergrund (Aufruf: start.sh DBDATEI [PORT]), gibt seine PID aus und wartet, bis der Port Verbindungen annimmt.
D=$(cd "$(dirname "$0")" && pwd)
PORT=${2:-1433}
dotnet "$D/bin/Debug/net10.0/SqlServerStub.dll" "$1" "$PORT" >"$1.log" 2>&1 </dev/null &
P=$!
echo $P
for i in $(seq 150); do
  (exec 3<>/dev/tcp/127.0.0.1/$PORT) 2>/dev/null && exit 0
  kill -0 $P 2>/dev/null || break
  sleep 0.2
done
echo "SQL-Server-Stand-in antwortet nicht auf Port $PORT" >&2
exit 1
