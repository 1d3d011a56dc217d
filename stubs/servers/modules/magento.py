# Stands in for a Magento 1 store's SOAP v2 API in WS-I mode (magentoweb.MagentoService: SOAP 1.1,
# namespace urn:Magento, unqualified children, arrays as complexObjectArray items), at
# https://localhost/api/v2_soap/ (store Url https://localhost). Operations: login, endSession,
# salesOrderList (filter / complex_filter), salesOrderInfo, salesOrderShipmentCreate and
# salesOrderShipmentAddTrack. API users, sessions, orders, shipments and tracking numbers live in
# the run folder's magento.json.
import secrets
import time
import xml.etree.ElementTree as ET
from xml.sax.saxutils import escape

import stub

LOCALHOST_PREFIXES = ["/api/v2_soap/", "/index.php/api/v2_soap/"]
NS = "urn:Magento"
DATA = "magento.json"
CARRIERS = ("custom", "dhl", "fedex", "ups", "usps")
NO_SHIP = ("canceled", "closed", "complete", "holded")


class Fault(Exception):
    def __init__(self, code, message):
        Exception.__init__(self, message)
        self.code = code


def handle(req):
    if req.method != "POST":
        return None
    try:
        root = ET.fromstring(req.body)
        op_el = root.find("{%s}Body" % stub.SOAP_ENV)[0]
    except Exception as e:
        return stub.soap_fault("Unreadable SOAP request: %s" % e)
    name = op_el.tag.split("}")[-1]
    op = name[:-len("RequestParam")] if name.endswith("RequestParam") else name[:-len("Param")]
    fn = OPS.get(op)
    if fn is None or not op_el.tag.startswith("{%s}" % NS):
        return stub.soap_fault("Function (\"%s\") is not a valid method for this service" % name)
    with stub.data(DATA) as d:
        try:
            if op != "login":
                session(d, text(op_el, "sessionId"))
            result = fn(d, op_el)
        except Fault as e:
            return stub.soap_fault(str(e), str(e.code))
    inner = '<ns1:%sResponseParam xmlns:ns1="%s"><result>%s</result></ns1:%sResponseParam>' % (
        op, NS, result, op)
    return 200, stub.SOAP_HEADERS, stub._envelope(inner)


# ---- reading the request and writing the result ------------------------------------------------

def text(el, child):
    c = el.find(child)
    return (c.text or "") if c is not None else ""


def items(el, child):
    """The complexObjectArray items of an array element (none when it is absent)."""
    c = el.find(child)
    return [] if c is None else c.findall("complexObjectArray")


def xml(value):
    """A dict as child elements, a list as complexObjectArray items, anything else as text."""
    if isinstance(value, dict):
        return "".join("<%s>%s</%s>" % (k, xml(v), k) for k, v in value.items() if v is not None)
    if isinstance(value, list):
        return "".join("<complexObjectArray>%s</complexObjectArray>" % xml(v) for v in value)
    return escape(str(value))


def money(v):
    return "%.4f" % float(v)


def now():
    return time.strftime("%Y-%m-%d %H:%M:%S", time.gmtime())


def session(d, sid):
    if sid not in d["sessions"]:
        raise Fault(5, "Session expired. Try to relogin.")
    return d["sessions"][sid]


def find_order(d, increment_id):
    for o in d["orders"]:
        if o["increment_id"] == increment_id:
            return o
    raise Fault(100, "Requested order not exists.")


def to_ship(item):
    return float(item["qty_ordered"]) - float(item.get("qty_shipped", 0)) - float(item.get("qty_canceled", 0))


def list_entity(o):
    qty = sum(float(i["qty_ordered"]) for i in o["items"])
    grand = sum(float(i["price"]) * float(i["qty_ordered"]) for i in o["items"]) + float(o.get("shipping_amount", 0))
    return {"increment_id": o["increment_id"], "created_at": o["created_at"], "updated_at": o.get("updated_at", o["created_at"]),
            "state": o["state"], "status": o["status"], "grand_total": money(grand),
            "total_invoiced": money(grand) if o.get("invoiced") else None, "total_qty_ordered": money(qty)}


# ---- operations --------------------------------------------------------------------------------

def login(d, el):
    user = d["users"].get(text(el, "username"))
    if user is None or user["api_key"] != text(el, "apiKey"):
        raise Fault(2, "Access denied.")
    sid = secrets.token_hex(16)
    d["sessions"][sid] = {"username": text(el, "username"), "started": now()}
    return sid


def endSession(d, el):
    del d["sessions"][text(el, "sessionId")]
    return "true"


def matches(value, cond, want):
    """One Magento filter condition; text compares without case, as the store's database does."""
    v, w = (value or "").lower(), want.lower()
    if cond == "eq":
        return v == w
    if cond == "neq":
        return v != w
    if cond in ("in", "nin"):
        return (v in [x.strip().lower() for x in w.split(",")]) == (cond == "in")
    if cond == "like":
        return w.strip("%") in v
    if cond in ("gt", "lt", "gteq", "lteq", "from", "to"):
        try:
            v, w = float(v), float(w)
        except ValueError:
            pass
        return {"gt": v > w, "lt": v < w, "gteq": v >= w, "lteq": v <= w, "from": v >= w, "to": v <= w}[cond]
    raise Fault(101, "Invalid filters given. Details in error message.")


def salesOrderList(d, el):
    conds = []
    f = el.find("filters")
    if f is not None:
        conds += [(text(i, "key"), "eq", text(i, "value")) for i in items(f, "filter")]
        for i in items(f, "complex_filter"):
            v = i.find("value")
            conds.append((text(i, "key"), text(v, "key") if v is not None else "eq", text(v, "value") if v is not None else ""))
    rows = [list_entity(o) for o in d["orders"]]
    rows = [r for r in rows if all(matches(r.get(k), c, w) for k, c, w in conds)]
    return xml(rows)


def salesOrderInfo(d, el):
    o = find_order(d, text(el, "orderIncrementId"))
    e = list_entity(o)
    e["shipping_address"] = dict(o["shipping_address"], address_type="shipping") if o.get("shipping_address") else None
    e["billing_address"] = dict(o["billing_address"], address_type="billing")
    e["items"] = [{"item_id": i["item_id"], "sku": i["sku"], "name": i["name"], "weight": money(i["weight"]),
                   "price": money(i["price"]), "qty_ordered": money(i["qty_ordered"]),
                   "qty_shipped": money(i.get("qty_shipped", 0)),
                   "row_weight": money(float(i["weight"]) * float(i["qty_ordered"])),
                   "row_total": money(float(i["price"]) * float(i["qty_ordered"]))} for i in o["items"]]
    return xml(e)


def salesOrderShipmentCreate(d, el):
    o = find_order(d, text(el, "orderIncrementId"))
    asked = {text(i, "order_item_id"): float(text(i, "qty") or 0) for i in items(el, "itemsQty")}
    lines = []
    for i in o["items"]:
        qty = to_ship(i) if not asked else min(asked.get(i["item_id"], 0), to_ship(i))
        if qty > 0:
            lines.append((i, qty))
    if o["state"] in NO_SHIP or not lines:
        raise Fault(102, "Cannot do shipment for order.")
    d["last_shipment"] = str(int(d["last_shipment"]) + 1)
    ship = {"increment_id": d["last_shipment"], "order_increment_id": o["increment_id"], "created_at": now(),
            "items": [], "tracks": [], "comment": text(el, "comment"), "email_sent": text(el, "email") == "1"}
    for i, qty in lines:
        i["qty_shipped"] = float(i.get("qty_shipped", 0)) + qty
        ship["items"].append({"order_item_id": i["item_id"], "sku": i["sku"], "qty": qty})
    o.setdefault("shipments", []).append(ship)
    if all(to_ship(i) <= 0 for i in o["items"]):
        o["state"] = o["status"] = "complete" if o.get("invoiced") else "processing"
    o["updated_at"] = now()
    return escape(ship["increment_id"])


def salesOrderShipmentAddTrack(d, el):
    sid = text(el, "shipmentIncrementId")
    ship = next((s for o in d["orders"] for s in o.get("shipments", []) if s["increment_id"] == sid), None)
    if ship is None:
        raise Fault(100, "Requested shipment not exists.")
    if text(el, "carrier") not in CARRIERS:
        raise Fault(102, "Invalid carrier specified.")
    d["last_track"] = d["last_track"] + 1
    ship["tracks"].append({"track_id": d["last_track"], "carrier_code": text(el, "carrier"),
                           "title": text(el, "title"), "number": text(el, "trackNumber"), "created_at": now()})
    return str(d["last_track"])


OPS = {"login": login, "endSession": endSession, "salesOrderList": salesOrderList,
       "salesOrderInfo": salesOrderInfo, "salesOrderShipmentCreate": salesOrderShipmentCreate,
       "salesOrderShipmentAddTrack": salesOrderShipmentAddTrack}
