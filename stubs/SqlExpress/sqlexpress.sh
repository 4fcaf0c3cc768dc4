#!/bin/sh
# Starts and stops the SQL Server Express stand-in (stubs/SqlExpress; not the real server) and its
# throwaway Kerberos realm (realm.sh), for MSSQL2SQLite and its tests.
#   sqlexpress.sh start [DIR]  build the stand-in if needed, start the realm and the stand-in, and
#                              print the KRB5_CONFIG and KRB5CCNAME that a client process needs for
#                              Integrated Security (also written to DIR/sqlexpress/env):
#                                  eval "$(stubs/SqlExpress/sqlexpress.sh start DIR)"
#   sqlexpress.sh stop [DIR]   stop both
# DIR defaults to ${TMPDIR:-/tmp}/sqlexpress-UID. Mono's SqlClient reads "Data Source=.\SQLEXPRESS"
# as localhost, so no host name mapping is needed as long as localhost is 127.0.0.1 (/etc/hosts);
# it then looks up the instance on UDP 127.0.0.1:1434 and asks Kerberos for
# MSSQLSvc/localhost:sqlexpress.
set -e
here=$(cd "$(dirname "$0")" && pwd)
dir=${2:-${TMPDIR:-/tmp}/sqlexpress-$(id -u)}/sqlexpress
exe=$here/bin/Debug/net48/SqlExpress.exe
running() { [ -f "$dir/pid" ] && kill -0 "$(cat "$dir/pid")" 2>/dev/null; }

case "$1" in
start)
    mkdir -p "$dir"
    getent hosts localhost | grep -q '^127\.0\.0\.1' ||
        echo "sqlexpress.sh: localhost does not resolve to 127.0.0.1; the client will not find the stand-in" >&2
    if [ ! -f "$exe" ] || [ -n "$(find "$here" -name '*.vb' -newer "$exe")" ]; then
        dotnet build "$here/SqlExpress.vbproj" -nologo -v q >&2
    fi
    if ! running; then
        mono "$exe" > "$dir/log" 2>&1 &
        echo $! > "$dir/pid"
        tries=0
        until grep -q "stand-in on" "$dir/log"; do
            if ! running || [ $tries -ge 100 ]; then
                head -n 3 "$dir/log" >&2
                echo "sqlexpress.sh: the SQL Server Express stand-in did not start (is another one running?)" >&2
                exit 1
            fi
            tries=$((tries + 1))
            sleep 0.1
        done
    fi
    "$here/realm.sh" start "$dir/realm" >&2
    echo "export KRB5_CONFIG='$dir/realm/krb5.conf' KRB5CCNAME='FILE:$dir/realm/ccache'" > "$dir/env"
    cat "$dir/env"
    ;;
stop)
    if running; then kill "$(cat "$dir/pid")"; fi
    rm -f "$dir/pid"
    if [ -d "$dir/realm" ]; then "$here/realm.sh" stop "$dir/realm"; fi
    ;;
*)
    echo "usage: sqlexpress.sh start|stop [DIR]" >&2
    exit 2
    ;;
esac
