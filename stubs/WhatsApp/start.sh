#!/usr/bin/env bash
# Starts the WhatsApp API stand-in (whatsapp.py) on 127.0.0.1:${WHATSAPP_PORT:-8090} unless it is already
# answering; waits until it answers. What it received: GET http://127.0.0.1:8090/recibidos
set -u
port=${WHATSAPP_PORT:-8090}
ok() { (exec 3<>/dev/tcp/127.0.0.1/"$port") 2>/dev/null; }
ok && exit 0
nohup python3 "$(dirname "$0")/whatsapp.py" "$port" >/tmp/whatsapp-stub.log 2>&1 &
for _ in $(seq 50); do ok && exit 0; sleep 0.2; done
echo "WhatsApp stand-in did not start (see /tmp/whatsapp-stub.log)" >&2; exit 1
