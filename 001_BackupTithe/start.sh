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
if [ -n "${DISPLAY:-}" ]; then mono "$exe" "$@"; else xvfb-run -a mono "$exe" "$@"; fi
