#!/usr/bin/env bash
# Builds everything, starts the services the tests need, runs every test project under Mono and
# Xvfb, and prints "N passed, N failed". Usage: ./test.sh
set -u
cd "$(dirname "$0")"
top=$(pwd)
dotnet build Tithe6.sln -nologo -v q || exit 1

export MONO_IOMAP=all LANG=en_US.UTF-8
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
work=$(mktemp -d)
export SYSTEMDRIVE="$work/drive"
export TITHE_MAILDIR="$work/mail"   # where the SMTP server keeps what it receives

# Services for the tests; each script is started with "start" and stopped with "stop".
services=()
for s in stubs/SqlExpress/sqlexpress.sh 003_Tithe/smtp.sh; do
  if [ -x "$s" ]; then
    "$s" start "$work" && services+=("$s")
  fi
done

# the Kerberos settings of the SQL Server stand-in's realm, for the client in the tests
[ -f "$work/sqlexpress/env" ] && . "$work/sqlexpress/env"

passed=0; failed=0
for dll in tests/*/bin/Debug/net48/*.Tests.dll; do
  [ -f "$dll" ] || continue
  log="$work/$(basename "$dll").log"
  ( cd "$(dirname "$dll")" && timeout 1800 xvfb-run -a -s "-screen 0 1280x1024x24" \
      mono "$runner" "$(basename "$dll")" -parallel none -noshadow -noappdomain ) 2>&1 | tee "$log"
  line=$(grep -E "Total: [0-9]+" "$log" | tail -1)
  if [ -z "$line" ]; then
    echo "$(basename "$dll"): the runner did not finish"; failed=$((failed + 1)); continue
  fi
  total=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<<"$line")
  errs=$(sed -E 's/.*Errors: ([0-9]+).*/\1/' <<<"$line")
  fails=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<<"$line")
  skips=$(sed -E 's/.*Skipped: ([0-9]+).*/\1/' <<<"$line")
  passed=$((passed + total - fails - skips))
  failed=$((failed + fails + errs))
done

for s in "${services[@]}"; do "$s" stop "$work"; done
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ]
