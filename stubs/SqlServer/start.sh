#!/usr/bin/env bash
# Starts the SQL Server stand-in (SQL Server can't run here; this small TDS
# server lets the program's SqlClient code run against PostgreSQL).
# Builds it when the build is missing or older than the sources, starts it in
# the background unless something already listens on its port, and waits
# until the port accepts connections. Settings: SqlServer.ini.
set -euo pipefail

here="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
out="$here/bin/Release/net10.0"
dll="$out/SqlServer.dll"
log="$out/SqlServer.log"

ini_value() {
    sed -n "s/^[[:space:]]*$1[[:space:]]*=[[:space:]]*\([^[:space:];]*\).*/\1/p" "$here/SqlServer.ini" | tail -n 1
}
host="$(ini_value ListenAddress)"; host="${host:-127.0.0.1}"
port="$(ini_value ListenPort)"; port="${port:-14330}"

listening() { (exec 3<>"/dev/tcp/$host/$port") 2>/dev/null; }

if listening; then
    echo "SQL Server stand-in already listening on $host:$port"
    exit 0
fi

stale=0
if [ ! -f "$dll" ]; then
    stale=1
elif [ -n "$(find "$here" -path "$here/bin" -prune -o -path "$here/obj" -prune -o \
            \( -name '*.vb' -o -name '*.vbproj' -o -name '*.ini' \) -newer "$dll" -print)" ]; then
    stale=1
fi
if [ "$stale" = 1 ]; then
    echo "building SQL Server stand-in"
    dotnet build "$here/SqlServer.vbproj" -c Release -nologo -v quiet -clp:ErrorsOnly >/dev/null \
        || dotnet build "$here/SqlServer.vbproj" -c Release -nologo -v quiet -clp:ErrorsOnly
    touch "$dll"
fi

nohup dotnet "$dll" >>"$log" 2>&1 </dev/null &
pid=$!
for _ in $(seq 1 60); do
    if listening; then
        echo "SQL Server stand-in listening on $host:$port (pid $pid, log $log)"
        exit 0
    fi
    if ! kill -0 "$pid" 2>/dev/null; then
        echo "SQL Server stand-in exited; last lines of $log:" >&2
        tail -n 20 "$log" >&2
        exit 1
    fi
    sleep 1
done
echo "SQL Server stand-in did not start listening on $host:$port within 60 s; see $log" >&2
exit 1
