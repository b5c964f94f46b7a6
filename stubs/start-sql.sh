#!/bin/sh
# Starts the stand-ins for SQL Server Express (stubs/SqlServer) and for the Windows sign-in
# (the local Kerberos realm of stubs/krb5-realm.sh). Builds nothing: run
# `dotnet build stubs/SqlServer -c Release` first. Idempotent: a running stand-in is left alone.
# Afterwards, in the shell that runs CYRELIN or the tests:   . stubs/krb5-env.sh
#   CYRELIN_STATE     state folder (default /tmp/cyrelin-stubs): realm, ccache, pid, log
#   CYRELIN_SQL_DATA  data folder, one SQLite file per database (default $CYRELIN_STATE/sqldata)
#   CYRELIN_SQL_PORT  TCP port announced by SQL Browser (default 1433)
#   CYRELIN_SQL_LOGIN SQL Server login for SQL authentication (default CYRELIN=YOUR_DB_PASSWORD,
#                     the login and password of My.Settings.UserLigacao / PwdLigacao)
set -e
HERE="$(cd "$(dirname "$0")" && pwd)"
. "$HERE/krb5-env.sh"
"$HERE/krb5-realm.sh"
DATA="${CYRELIN_SQL_DATA:-$CYRELIN_STATE/sqldata}"
PORT="${CYRELIN_SQL_PORT:-1433}"
EXE="$HERE/SqlServer/bin/Release/net48/SqlServer.exe"
PIDFILE="$CYRELIN_STATE/sqlserver.pid"
if [ -f "$PIDFILE" ] && kill -0 "$(cat "$PIDFILE")" 2>/dev/null; then
    echo "SQL Server stand-in already running (pid $(cat "$PIDFILE"))"
else
    [ -f "$EXE" ] || { echo "missing $EXE: dotnet build stubs/SqlServer -c Release" >&2; exit 1; }
    mkdir -p "$DATA"
    nohup mono "$EXE" "$DATA" "$PORT" "${CYRELIN_SQL_LOGIN:-CYRELIN=YOUR_DB_PASSWORD}" >"$CYRELIN_STATE/sqlserver.log" 2>&1 &
    echo $! >"$PIDFILE"
    i=0
    until grep -q "TDS on" "$CYRELIN_STATE/sqlserver.log" 2>/dev/null; do
        i=$((i + 1))
        if [ $i -gt 100 ] || ! kill -0 "$(cat "$PIDFILE")" 2>/dev/null; then
            cat "$CYRELIN_STATE/sqlserver.log" >&2; exit 1
        fi
        sleep 0.1
    done
    echo "SQL Server stand-in started (pid $(cat "$PIDFILE")), data in $DATA, log $CYRELIN_STATE/sqlserver.log"
fi
echo "export KRB5_CONFIG=$KRB5_CONFIG KRB5CCNAME=$KRB5CCNAME   (or: . $HERE/krb5-env.sh)"
