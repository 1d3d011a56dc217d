# Helpers for the stand-in servers' handler modules (see server.py): the run folder's data files
# and SOAP 1.1 envelopes. Stands in for nothing itself.
import contextlib
import json
import os
import threading
import xml.etree.ElementTree as ET
from xml.sax.saxutils import escape

RUN_DIR = os.environ.get("STUBS_RUN_DIR", "/tmp/stubs-run")
_lock = threading.RLock()

SOAP_ENV = "http://schemas.xmlsoap.org/soap/envelope/"


def run_path(*parts):
    """A path inside the run folder (where data/ was copied at start)."""
    return os.path.join(RUN_DIR, *parts)


def load(name, default=None):
    """Reads run-folder JSON file `name` (default when it is missing)."""
    try:
        with open(run_path(name), encoding="utf-8") as f:
            return json.load(f)
    except FileNotFoundError:
        return default


def save(name, obj):
    path = run_path(name)
    with open(path + ".tmp", "w", encoding="utf-8") as f:
        json.dump(obj, f, indent=1, ensure_ascii=False)
    os.replace(path + ".tmp", path)


@contextlib.contextmanager
def data(name, default=None):
    """with data("x.json") as d: ... -- loads, yields, and saves d back, one request at a time."""
    with _lock:
        d = load(name, default)
        yield d
        save(name, d)


def soap_request(body):
    """Parses a SOAP 1.1 request -> (operation, namespace, {child name: text})."""
    root = ET.fromstring(body)
    bod = root.find("{%s}Body" % SOAP_ENV)
    if bod is None or len(bod) == 0:
        raise ValueError("no SOAP Body")
    op = bod[0]
    ns, _, name = op.tag[1:].partition("}") if op.tag.startswith("{") else ("", "", op.tag)
    params = {}
    for child in op:
        params[child.tag.split("}")[-1]] = child.text or ""
    return name, ns, params


def _envelope(inner):
    return ('<?xml version="1.0" encoding="utf-8"?>'
            '<soap:Envelope xmlns:soap="%s" xmlns:xsi="http://www.w3.org/2001/XMLSchema-instance"'
            ' xmlns:xsd="http://www.w3.org/2001/XMLSchema"><soap:Body>%s</soap:Body></soap:Envelope>'
            % (SOAP_ENV, inner))


SOAP_HEADERS = {"Content-Type": "text/xml; charset=utf-8"}


def soap_reply(op, ns, result=None, xsi_type=None):
    """<opResponse xmlns=ns><opResult [xsi:type]>result</opResult></opResponse>; result None -> empty."""
    if result is None:
        inner = '<%sResponse xmlns="%s"/>' % (op, ns)
    else:
        t = ' xsi:type="%s"' % xsi_type if xsi_type else ""
        inner = '<%sResponse xmlns="%s"><%sResult%s>%s</%sResult></%sResponse>' % (
            op, ns, op, t, escape(result), op, op)
    return 200, SOAP_HEADERS, _envelope(inner)


def soap_fault(message, code="soap:Client"):
    inner = ("<soap:Fault><faultcode>%s</faultcode><faultstring>%s</faultstring><detail/></soap:Fault>"
             % (code, escape(message)))
    return 500, SOAP_HEADERS, _envelope(inner)
