#!/usr/bin/env python3
"""The one stand-in server for the outside services the program calls (see shared STANDINS.md).

Listens on 127.0.0.1: port 80 (http), 443 (https, certificate made by stubs/setup.sh) and 9100 (raw
label printer: each connection's bytes are appended to <run folder>/printer.out) and 1433 (tds.py, the
rates database's SQL Server). At start it copies
data/ into the run folder ($STUBS_RUN_DIR, default /tmp/stubs-run); handlers keep their state there.

Handler modules: every modules/*.py is loaded at start. A module defines
    HOSTS = ["host.example", ...]       host names (Host header, port removed) it answers
    LOCALHOST_PREFIXES = ["/path/", ...] optional: path prefixes it answers on host localhost
    def handle(req): ...                 -> (status, {header: value}, body str|bytes), or None for 404
req has: method, scheme ("http"/"https"), host, path (no query), query (dict, last value wins),
headers, body (bytes), client (peer address), text(), json().
stub.py helps: run_path(), load()/save() and `with data("x.json") as d:` for run-folder JSON;
soap_request(body) -> (op, ns, params), soap_reply(op, ns, result, xsi_type), soap_fault(message).
An exception in handle() answers 500 with its text. `server.py --hosts` lists the modules' hosts.
"""
import glob
import http.server
import importlib.util
import json
import os
import shutil
import socketserver
import ssl
import sys
import threading
import traceback
import urllib.parse

HERE = os.path.dirname(os.path.abspath(__file__))
sys.dont_write_bytecode = True  # keep the source tree free of __pycache__
sys.path.insert(0, HERE)
import stub  # noqa: E402
import tds  # noqa: E402

CERT = os.environ.get("STUBS_CERT", "/etc/stubs-ca/server.crt")
KEY = os.environ.get("STUBS_KEY", "/etc/stubs-ca/server.key")
BIND = "127.0.0.1"


def load_modules():
    hosts, prefixes = {}, []
    for path in sorted(glob.glob(os.path.join(HERE, "modules", "*.py"))):
        name = os.path.splitext(os.path.basename(path))[0]
        spec = importlib.util.spec_from_file_location("modules." + name, path)
        mod = importlib.util.module_from_spec(spec)
        spec.loader.exec_module(mod)
        for h in getattr(mod, "HOSTS", []):
            if h.lower() in hosts:
                raise SystemExit("host %s claimed by two modules" % h)
            hosts[h.lower()] = mod
        for p in getattr(mod, "LOCALHOST_PREFIXES", []):
            prefixes.append((p, mod))
    prefixes.sort(key=lambda pm: -len(pm[0]))
    return hosts, prefixes


HOSTS, PREFIXES = load_modules()


class Request:
    def __init__(self, handler, scheme, body):
        self.method = handler.command
        self.scheme = scheme
        self.headers = handler.headers
        self.host = (handler.headers.get("Host") or "localhost").rsplit(":", 1)[0].strip("[]").lower()
        url = urllib.parse.urlsplit(handler.path)
        self.path = url.path
        self.query = dict(urllib.parse.parse_qsl(url.query, keep_blank_values=True))
        self.body = body
        self.client = handler.client_address[0]

    def text(self):
        return self.body.decode("utf-8", "replace")

    def json(self):
        return json.loads(self.text())


def find_module(req):
    if req.host in ("localhost", "127.0.0.1"):
        for prefix, mod in PREFIXES:
            if req.path.startswith(prefix):
                return mod
    return HOSTS.get(req.host)


class Handler(http.server.BaseHTTPRequestHandler):
    protocol_version = "HTTP/1.1"
    scheme = "http"

    def read_body(self):
        if "chunked" in (self.headers.get("Transfer-Encoding") or "").lower():
            out = b""
            while True:
                size = int(self.rfile.readline().split(b";")[0].strip() or b"0", 16)
                if size == 0:
                    while self.rfile.readline().strip():
                        pass
                    return out
                out += self.rfile.read(size)
                self.rfile.readline()
        n = int(self.headers.get("Content-Length") or 0)
        return self.rfile.read(n) if n else b""

    def dispatch(self):
        req = Request(self, self.scheme, self.read_body())
        mod = find_module(req)
        result = None
        try:
            if mod is not None:
                result = mod.handle(req)
        except Exception:
            traceback.print_exc()
            result = (500, {"Content-Type": "text/plain"}, traceback.format_exc())
        if result is None:
            result = (404, {"Content-Type": "text/plain"}, "no stand-in answers %s %s\n" % (req.host, req.path))
        status, headers, body = result
        if isinstance(body, str):
            body = body.encode("utf-8")
        self.send_response(status)
        for k, v in headers.items():
            self.send_header(k, v)
        self.send_header("Content-Length", str(len(body)))
        self.end_headers()
        if self.command != "HEAD":
            self.wfile.write(body)

    do_GET = do_POST = do_PUT = do_DELETE = do_PATCH = do_HEAD = dispatch

    def log_message(self, fmt, *args):
        sys.stderr.write("%s %s %s\n" % (self.scheme, self.headers.get("Host") if hasattr(self, "headers") else "-", fmt % args))


class HttpsHandler(Handler):
    scheme = "https"


class Server(http.server.ThreadingHTTPServer):
    allow_reuse_address = True
    daemon_threads = True


_printer_lock = threading.Lock()


class PrinterHandler(socketserver.BaseRequestHandler):
    def handle(self):
        while True:
            chunk = self.request.recv(65536)
            if not chunk:
                return
            with _printer_lock, open(stub.run_path("printer.out"), "ab") as f:
                f.write(chunk)


class PrinterServer(socketserver.ThreadingTCPServer):
    allow_reuse_address = True
    daemon_threads = True


def main():
    if "--hosts" in sys.argv:
        print("\n".join(sorted(HOSTS)))
        return
    os.makedirs(stub.RUN_DIR, exist_ok=True)
    shutil.copytree(os.path.join(HERE, "data"), stub.RUN_DIR, dirs_exist_ok=True)
    open(stub.run_path("printer.out"), "wb").close()
    https = Server((BIND, 443), HttpsHandler)
    ctx = ssl.SSLContext(ssl.PROTOCOL_TLS_SERVER)
    ctx.load_cert_chain(CERT, KEY)
    https.socket = ctx.wrap_socket(https.socket, server_side=True, do_handshake_on_connect=False)
    servers = [Server((BIND, 80), Handler), https, PrinterServer((BIND, 9100), PrinterHandler),
               tds.TdsServer((BIND, 1433), tds.TdsHandler)]
    for s in servers[1:]:
        threading.Thread(target=s.serve_forever, daemon=True).start()
    sys.stderr.write("stand-in server: run folder %s, hosts %s\n" % (stub.RUN_DIR, " ".join(sorted(HOSTS))))
    servers[0].serve_forever()


if __name__ == "__main__":
    main()
