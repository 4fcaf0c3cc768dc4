#!/bin/sh
# Throwaway Kerberos realm for the SQL Server Express stand-in (not a real domain): it gives the
# Windows sign-in that "Integrated Security=True" needs. Uses Debian's krb5-kdc, krb5-admin-server
# and krb5-user. Everything lives in one folder of its own; nothing outside it is touched.
#   realm.sh start DIR   make the realm (once), start its KDC on 127.0.0.1:$KDC_PORT, kinit a user
#   realm.sh stop DIR    stop the KDC
# The client then needs KRB5_CONFIG=DIR/krb5.conf and KRB5CCNAME=FILE:DIR/ccache.
set -e
cmd=$1
dir=$2
[ -n "$dir" ] || { echo "usage: realm.sh start|stop DIR" >&2; exit 2; }
mkdir -p "$dir"
dir=$(cd "$dir" && pwd)
realm=TITHE.TEST
port=${KDC_PORT:-18088}
export KRB5_CONFIG="$dir/krb5.conf" KRB5_KDC_PROFILE="$dir/kdc.conf" KRB5CCNAME="FILE:$dir/ccache"

case "$cmd" in
start)
    if [ ! -f "$dir/principal" ]; then
        cat > "$KRB5_CONFIG" <<CONF
[libdefaults]
    default_realm = $realm
    dns_lookup_realm = false
    dns_lookup_kdc = false
    dns_canonicalize_hostname = false
    rdns = false
[realms]
    $realm = {
        kdc = 127.0.0.1:$port
    }
[domain_realm]
    localhost = $realm
CONF
        cat > "$KRB5_KDC_PROFILE" <<CONF
[kdcdefaults]
    kdc_listen = 127.0.0.1:$port
    kdc_tcp_listen = 127.0.0.1:$port
[realms]
    $realm = {
        database_name = $dir/principal
        key_stash_file = $dir/stash
        acl_file = $dir/kadm5.acl
    }
[logging]
    kdc = FILE:$dir/kdc.log
CONF
        : > "$dir/kadm5.acl"
        kdb5_util create -s -r $realm -P "$(head -c 12 /dev/urandom | od -An -tx1 | tr -d ' \n')" > /dev/null
        kadmin.local -q "addprinc -pw tithe5 tithe" > /dev/null 2>&1
        kadmin.local -q "addprinc -randkey MSSQLSvc/localhost:sqlexpress" > /dev/null 2>&1
    fi
    if [ ! -f "$dir/kdc.pid" ] || ! kill -0 "$(cat "$dir/kdc.pid")" 2>/dev/null; then
        krb5kdc -P "$dir/kdc.pid"
    fi
    for i in 1 2 3 4 5 6 7 8 9 10; do
        echo tithe5 | kinit -f tithe > /dev/null 2>&1 && break
        sleep 0.5
    done
    klist -s
    ;;
stop)
    kdestroy > /dev/null 2>&1 || true
    if [ -f "$dir/kdc.pid" ]; then
        kill "$(cat "$dir/kdc.pid")" 2>/dev/null || true
        rm -f "$dir/kdc.pid"
    fi
    ;;
*)
    echo "usage: realm.sh start|stop DIR" >&2; exit 2 ;;
esac
