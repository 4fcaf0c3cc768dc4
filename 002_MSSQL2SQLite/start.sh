#!/usr/bin/env bash
# Starts MSSQL2SQLite under Mono. SYSTEMDRIVE stands for the Windows system drive (default
# $HOME/Tithe6Drive; set it to use another folder); arguments are passed on to the program.
here=$(cd "$(dirname "$0")" && pwd)
export SYSTEMDRIVE=${SYSTEMDRIVE:-$HOME/Tithe6Drive}
export MONO_IOMAP=all
# a plain C locale makes Mono format money with the invariant sign; the programs expect dollars
case ${LANG:-C} in C|C.*|POSIX) export LANG=en_US.UTF-8 ;; esac
mkdir -p "$SYSTEMDRIVE"
exe="$here/src/bin/Debug/net48/MSSQL2SQLite.exe"

# --- SQL Server stand-in and its Kerberos realm (stubs/SqlExpress) ---
# They are started here and stopped when the program ends; the program gets the Kerberos settings.
sqlexpress="$here/../stubs/SqlExpress/sqlexpress.sh"
krb5env=$("$sqlexpress" start) || exit 1
eval "$krb5env"
trap '"$sqlexpress" stop' EXIT
# --- end of SQL Server stand-in ---

# On a display of its own the program gets a window manager too (openbox), as on a desktop;
# without one, Form.Activated never fires. It stops when the program ends.
if [ -n "${DISPLAY:-}" ]; then mono "$exe" "$@"; else
  xvfb-run -a sh -c 'openbox >/dev/null 2>&1 & mono "$0" "$@"; s=$?; kill $!; exit $s' "$exe" "$@"; fi
