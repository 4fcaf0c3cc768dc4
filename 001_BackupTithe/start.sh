#!/usr/bin/env bash
# Starts BackupTithe under Mono. SYSTEMDRIVE stands for the Windows system drive (default
# $HOME/Tithe6Drive); arguments are passed on (a parent data folder).
here=$(cd "$(dirname "$0")" && pwd)
export SYSTEMDRIVE=${SYSTEMDRIVE:-$HOME/Tithe6Drive}
export MONO_IOMAP=all
# a plain C locale makes Mono format money with the invariant sign; the programs expect dollars
case ${LANG:-C} in C|C.*|POSIX) export LANG=en_US.UTF-8 ;; esac
mkdir -p "$SYSTEMDRIVE/Users/Public/Tithe6"
exe="$here/src/bin/Debug/net48/BackupTithe.exe"
# On a display of its own the program gets a window manager too (openbox), as on a desktop;
# without one, Form.Activated never fires. It stops when the program ends.
if [ -n "${DISPLAY:-}" ]; then mono "$exe" "$@"; else
  xvfb-run -a sh -c 'openbox >/dev/null 2>&1 & mono "$0" "$@"; s=$?; kill $!; exit $s' "$exe" "$@"; fi
