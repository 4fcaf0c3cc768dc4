#!/usr/bin/env bash
# The local SMTP server for Tithe's e-mail: Debian's aiosmtpd on 127.0.0.1, keeping every message
# it receives, attachments included, in the Maildir FOLDER/mail.
# Usage: smtp.sh start|stop FOLDER   (port: SMTP_PORT, default 2525)
set -u
dir=$2
case $1 in
  start)
    mkdir -p "$dir/mail/tmp" "$dir/mail/new" "$dir/mail/cur"
    /usr/bin/python3 -m aiosmtpd -n -l "127.0.0.1:${SMTP_PORT:-2525}" \
      -c aiosmtpd.handlers.Mailbox "$dir/mail" >"$dir/smtp.log" 2>&1 &
    echo $! >"$dir/smtp.pid"
    for _ in $(seq 50); do
      /usr/bin/python3 -c "import socket; socket.create_connection(('127.0.0.1', ${SMTP_PORT:-2525}), 1)" 2>/dev/null && exit 0
      sleep 0.2
    done
    echo "smtp.sh: the server did not start" >&2; exit 1 ;;
  stop)
    [ -f "$dir/smtp.pid" ] && kill "$(cat "$dir/smtp.pid")" 2>/dev/null; rm -f "$dir/smtp.pid" ;;
esac
