#!/usr/bin/env bash
# Starts Tithe under Mono. SYSTEMDRIVE stands for the Windows system drive (default
# $HOME/Tithe6Drive; set it to use another folder). The Data1 and EmptyDB databases are made
# from the shipped SQL when absent, and Data2 when it is asked for. Arguments are passed on (Data2
# opens the second data set).
here=$(cd "$(dirname "$0")" && pwd)
export SYSTEMDRIVE=${SYSTEMDRIVE:-$HOME/Tithe6Drive}
export MONO_IOMAP=all
# a plain C locale makes Mono format money with the invariant sign; the programs expect dollars
case ${LANG:-C} in C|C.*|POSIX) export LANG=en_US.UTF-8 ;; esac
tithe6="$SYSTEMDRIVE/Users/Public/Tithe6"
"$here/create-db.sh" "$tithe6" || exit 1
# The second data set (argument Data2) starts as an empty database too.
for a in "$@"; do
  if [ "${a^^}" = DATA2 ] && [ ! -e "$tithe6/Data2/Tithe.db3" ]; then
    t=$(mktemp -d) && "$here/create-db.sh" "$t" && mv "$t/Data1" "$tithe6/Data2" && rm -rf "$t" || exit 1
  fi
done
exe="$here/src/bin/Debug/net48/Tithe.exe"

# --- SMTP server for the program's e-mail (003_Tithe/smtp.sh) ---
# Debian's aiosmtpd on 127.0.0.1:${SMTP_PORT:-2525} (the port in the seed Defaults row) keeps every
# message the program sends in the Maildir $SYSTEMDRIVE/smtp/mail; it stops when the program ends.
"$here/smtp.sh" start "$SYSTEMDRIVE/smtp"
trap '"$here/smtp.sh" stop "$SYSTEMDRIVE/smtp"' EXIT
# --- end of SMTP server ---

# On a display of its own the program gets a window manager too (openbox), as on a desktop;
# without one, Form.Activated never fires. It stops when the program ends.
if [ -n "${DISPLAY:-}" ]; then mono "$exe" "$@"; else
  xvfb-run -a sh -c 'openbox >/dev/null 2>&1 & mono "$0" "$@"; s=$?; kill $!; exit $s' "$exe" "$@"; fi
