#!/usr/bin/env bash
# Starts the stand-in for the mail server (SMTP on 127.0.0.1:${SELVAVO_SMTP_PORT:-2525}) when it is not running;
# each message it receives is kept as a file in ${SELVAVO_MAIL:-/tmp/selvavo-mail}.
set -euo pipefail
here="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
port="${SELVAVO_SMTP_PORT:-2525}"
mail="${SELVAVO_MAIL:-${TMPDIR:-/tmp}/selvavo-mail}"
log=/tmp/selvavo-smtp.log
port_open() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }
if ! port_open "$port"; then
  dotnet build "$here/Smtp.vbproj" -c Release -v q -nologo -clp:ErrorsOnly >/dev/null \
    || { dotnet build "$here/Smtp.vbproj" -c Release -v q -nologo -clp:ErrorsOnly; exit 1; }
  nohup dotnet "$here/bin/Release/net10.0/Smtp.dll" "$port" "$mail" >"$log" 2>&1 &
  echo $! >/tmp/selvavo-smtp.pid
  for _ in $(seq 100); do port_open "$port" && break; sleep 0.2; done
  port_open "$port" || { echo "SMTP stand-in did not start; its log ($log):" >&2; cat "$log" >&2; exit 1; }
fi
echo "SMTP stand-in on 127.0.0.1:$port (messages in $mail)"
