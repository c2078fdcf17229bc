#!/usr/bin/env bash
# Stops what tools/start.sh started: nginx, fastcgi-mono-server4 and the SMS gateway stand-in, by the process ids it recorded.
# PostgreSQL keeps running (tools/db.sh starts it; pg_ctl -D .run/pg stop ends it).
cd "$(dirname "$0")/.."
for name in nginx fastcgi smsgateway; do
  pidfile=.run/$name.pid
  if [ -s "$pidfile" ]; then
    pid=$(cat "$pidfile")
    if kill "$pid" 2>/dev/null; then
      for _ in $(seq 50); do kill -0 "$pid" 2>/dev/null || break; sleep 0.1; done
      echo "stopped $name ($pid)"
    fi
    rm -f "$pidfile"
  fi
done
