#!/usr/bin/env python3
# Stands in for the WhatsApp HTTP API that 007 Notificaciones.Enviar calls
# (GET {WhatsApp_Api}/whatsapp.php?phone=...&text=...&apikey=...), on 127.0.0.1.
# Answers each complete request as the service does ("Message queued") and keeps what it received:
# one JSON line per request in the file WHATSAPP_LOG (default /tmp/whatsapp/recibidos.jsonl),
# listed back by GET /recibidos. A request without phone, text or apikey gets 400.
import json, os, sys
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer
from urllib.parse import unquote, urlsplit

LOG = os.environ.get("WHATSAPP_LOG", "/tmp/whatsapp/recibidos.jsonl")


class Handler(BaseHTTPRequestHandler):
    def do_GET(self):
        url = urlsplit(self.path)
        if url.path == "/recibidos":
            lines = open(LOG, encoding="utf-8").read().splitlines() if os.path.exists(LOG) else []
            return self.answer(200, "[" + ",".join(lines) + "]", "application/json")
        if url.path != "/whatsapp.php":
            return self.answer(404, "Not found")
        # '+' stays a '+' (the phone is sent as +51...), %xx is decoded.
        q = dict((k, unquote(v)) for k, _, v in (p.partition("=") for p in url.query.split("&") if p))
        if not all(q.get(k) for k in ("phone", "text", "apikey")):
            return self.answer(400, "phone, text and apikey are required")
        with open(LOG, "a", encoding="utf-8") as f:
            f.write(json.dumps({"phone": q["phone"], "text": q["text"], "apikey": q["apikey"], "query": url.query}) + "\n")
        self.answer(200, "Message queued. You will receive it in a few seconds.")

    def answer(self, code, body, ctype="text/plain; charset=utf-8"):
        data = body.encode("utf-8")
        self.send_response(code)
        self.send_header("Content-Type", ctype)
        self.send_header("Content-Length", str(len(data)))
        self.end_headers()
        self.wfile.write(data)

    def log_message(self, *args):
        pass


if __name__ == "__main__":
    os.makedirs(os.path.dirname(LOG), exist_ok=True)
    port = int(sys.argv[1]) if len(sys.argv) > 1 else 8090
    ThreadingHTTPServer(("127.0.0.1", port), Handler).serve_forever()
