#!/usr/bin/env bash
# Starts Debian's rabbitmq-server (the broker of 006 and 008, on localhost:5672, user guest) unless it is
# already running; waits until it accepts connections. Idempotent.
set -u
listening() { (exec 3<>/dev/tcp/127.0.0.1/5672) 2>/dev/null; }
if ! listening; then
  command -v rabbitmq-server >/dev/null || { echo "rabbitmq-server is not installed (apt-get install rabbitmq-server)" >&2; exit 1; }
  mkdir -p /var/log/rabbitmq /var/lib/rabbitmq
  chown rabbitmq:rabbitmq /var/log/rabbitmq /var/lib/rabbitmq 2>/dev/null
  rabbitmq-server -detached >/dev/null 2>&1 || (nohup rabbitmq-server >/dev/null 2>&1 &)
fi
rabbitmqctl -q --timeout 120 await_startup >/dev/null 2>&1
for _ in $(seq 120); do listening && exit 0; sleep 1; done
echo "rabbitmq-server did not start (see /var/log/rabbitmq)" >&2; exit 1
