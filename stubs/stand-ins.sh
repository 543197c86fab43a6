#!/usr/bin/env bash
# Starts (start) or ends (stop) the servers that stand in for the outside world, all on 127.0.0.1:
# the vendor services, Amazon S3 and the sign-in service (stubs/Services, reached through
# http_proxy on port 8089), an SMTP sink (aiosmtpd, port 2525) and an FTP host (pyftpdlib, port 2121,
# user evuser, password evpass). State, mails and the FTP root are kept under $EVVOFEN_STANDINS.
set -u
here="$(cd "$(dirname "$0")" && pwd)"
state="${EVVOFEN_STANDINS:-/tmp/evvofen-stand-ins}"
case "${1:-}" in
start)
  mkdir -p "$state/services" "$state/ftp"
  dotnet build "$here/Services/Services.vbproj" -c Release -o "$state/bin" -nologo -v q >/dev/null || exit 1
  mono "$state/bin/Services.exe" 8089 "$state/services" > "$state/services.log" 2>&1 &
  echo $! > "$state/pids"
  /usr/bin/python3 -m aiosmtpd -n -l 127.0.0.1:2525 -c aiosmtpd.handlers.Mailbox "$state/mail" > "$state/smtp.log" 2>&1 &
  echo $! >> "$state/pids"
  /usr/bin/python3 -m pyftpdlib -i 127.0.0.1 -p 2121 -d "$state/ftp" -u evuser -P evpass -w > "$state/ftp.log" 2>&1 &
  echo $! >> "$state/pids"
  for port in 8089 2525 2121; do
    for i in $(seq 50); do (echo > /dev/tcp/127.0.0.1/$port) 2>/dev/null && break; sleep 0.2; done
  done
  ;;
stop)
  [ -f "$state/pids" ] && kill $(cat "$state/pids") 2>/dev/null
  rm -f "$state/pids"
  ;;
*) echo "usage: $0 start|stop" >&2; exit 2 ;;
esac
