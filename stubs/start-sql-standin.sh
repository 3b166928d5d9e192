#!/usr/bin/env bash
# Stand-in for SQL Server, not a real one: starts a small TDS server (stubs/SqlServerStandIn) that
# hands the work to PostgreSQL. Makes and starts a PostgreSQL cluster on 127.0.0.1:5433 (trust auth)
# if needed, then starts the stand-in under mono (TCP 1433 and SSRP on UDP 1434, loopback only).
# Running it again is harmless: whatever already runs is left alone.
# Clients using Integrated Security (Mono's SqlClient builds an NTLM token through gss-ntlmssp) need
# made-up credentials: export NTLM_USER_FILE=<repo>/stubs/ntlm-user.txt in their environment.
set -euo pipefail
here="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
pgbin=/usr/lib/postgresql/15/bin
pgdata=/var/lib/postgresql/recipeholder-standin
pglog=/var/lib/postgresql/recipeholder-standin.log
proj="$here/SqlServerStandIn"
log=/tmp/sql-standin.log

# Integrated Security in Mono's SqlClient needs the NTLM GSSAPI mechanism; mono runs the stand-in.
for pkg in postgresql-15 gss-ntlmssp mono-complete; do
  if ! dpkg -s "$pkg" >/dev/null 2>&1; then
    apt-get install -y "$pkg" >/dev/null || { apt-get update >/dev/null && apt-get install -y "$pkg" >/dev/null; }
  fi
done

if [ ! -s "$pgdata/PG_VERSION" ]; then
  install -d -o postgres -g postgres "$pgdata"
  runuser -u postgres -- "$pgbin/initdb" -D "$pgdata" -U postgres --auth=trust -E UTF8 --locale=C.UTF-8 >/dev/null
fi
if ! runuser -u postgres -- "$pgbin/pg_ctl" -D "$pgdata" status >/dev/null 2>&1; then
  runuser -u postgres -- "$pgbin/pg_ctl" -D "$pgdata" -l "$pglog" -w \
    -o "-p 5433 -c listen_addresses=127.0.0.1 -c unix_socket_directories=/tmp" start >/dev/null
fi

exe=""
for candidate in "$proj/bin/Debug/SqlServerStandIn.exe" "$proj/bin/Release/SqlServerStandIn.exe"; do
  [ -f "$candidate" ] && { exe="$candidate"; break; }
done
if [ -z "$exe" ]; then
  dotnet build "$proj/SqlServerStandIn.vbproj" -nologo -v q >/dev/null
  exe="$proj/bin/Debug/SqlServerStandIn.exe"
fi

port_open() { (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; }
if ! port_open; then
  nohup mono "$exe" >>"$log" 2>&1 </dev/null &
  for _ in $(seq 1 100); do
    port_open && break
    sleep 0.2
  done
fi
if port_open; then
  echo "SQL Server stand-in listening on 127.0.0.1:1433 (instance SQLEXPRESS); log: $log"
else
  echo "SQL Server stand-in did not start; see $log" >&2
  exit 1
fi
