# Stands in for a BigCommerce store's v2 REST API at the store address the user types
# (https://localhost/api/v2): orders with min/max_date_created, limit and page (204 when a page is
# empty), an order's shipping_addresses and products, and shipments with tracking (POST
# orders/<id>/shipments), which mark the order Shipped or Partially Shipped. Basic user:key sign-in.
# Accounts, orders (created age_hours before the request) and shipments live in the run folder's
# bigcommerce.json.
import base64
import json
import re
from datetime import datetime, timedelta, timezone
from email.utils import format_datetime, parsedate_to_datetime

import stub

LOCALHOST_PREFIXES = ["/api/v2/"]
DATA = "bigcommerce.json"


def reply(status, obj):
    if obj is None:
        return status, {}, ""
    return status, {"Content-Type": "application/json"}, json.dumps(obj)


def error(status, message):
    return reply(status, [{"status": status, "message": message}])


def handle(req):
    d = stub.load(DATA)
    auth = req.headers.get("Authorization") or ""
    try:
        user, _, key = base64.b64decode(auth[6:]).decode().partition(":") if auth.startswith("Basic ") else ("", "", "")
    except ValueError:
        user = key = ""
    if not any(a["user"] == user and a["key"] == key for a in d["accounts"]):
        return error(401, "No valid credentials were found in this request")
    path = req.path[len("/api/v2"):].rstrip("/")
    if req.method == "GET" and path == "/orders":
        return orders(d, req)
    m = re.fullmatch(r"/orders/(\d+)(/shipping_addresses|/products|/shipments)", path)
    if not m:
        return error(404, "The requested resource was not found.")
    o = next((o for o in d["orders"] if o["id"] == int(m.group(1))), None)
    if o is None:
        return error(404, "The requested resource was not found.")
    part = m.group(2)
    if req.method == "GET" and part == "/shipping_addresses":
        return reply(200, o["shipping_addresses"])
    if req.method == "GET" and part == "/products":
        return reply(200, o["products"])
    if req.method == "POST" and part == "/shipments":
        return ship(o["id"], req.json())
    return error(405, "The requested method is not allowed for this resource.")


def created(o):
    return (datetime.now(timezone.utc) - timedelta(hours=o["age_hours"])).replace(microsecond=0)


def when(text):
    try:
        t = parsedate_to_datetime(text)
    except (TypeError, ValueError):
        t = datetime.fromisoformat(text.replace("Z", "+00:00"))
    return t if t.tzinfo else t.replace(tzinfo=timezone.utc)


def order_json(o, req):
    out = {k: v for k, v in o.items() if k not in ("age_hours", "shipping_addresses", "products", "shipments")}
    out["date_created"] = format_datetime(created(o))
    base = "https://%s/api/v2/orders/%d" % (req.headers.get("Host") or "localhost", o["id"])
    out["products"] = {"url": base + "/products", "resource": "/orders/%d/products" % o["id"]}
    out["shipping_addresses"] = {"url": base + "/shipping_addresses", "resource": "/orders/%d/shipping_addresses" % o["id"]}
    out["shipping_address_count"] = len(o["shipping_addresses"])
    return out


def orders(d, req):
    q = req.query
    try:
        lo = when(q["min_date_created"]) if q.get("min_date_created") else None
        hi = when(q["max_date_created"]) if q.get("max_date_created") else None
    except ValueError:
        return error(400, "The field 'min_date_created' is invalid.")
    limit = min(int(q.get("limit", 50)), 250)
    page = int(q.get("page", 1))
    found = [o for o in d["orders"] if (lo is None or created(o) >= lo) and (hi is None or created(o) <= hi)
             and ("status_id" not in q or str(o["status_id"]) == q["status_id"])]
    found = found[(page - 1) * limit:page * limit]
    if not found:
        return reply(204, None)
    return reply(200, [order_json(o, req) for o in found])


def ship(order_id, body):
    with stub.data(DATA) as d:
        o = next(o for o in d["orders"] if o["id"] == order_id)
        address = next((a for a in o["shipping_addresses"] if str(a["id"]) == str(body.get("order_address_id"))), None)
        if address is None:
            return error(400, "The field 'order_address_id' is invalid.")
        items = body.get("items") or []
        products = {str(p["id"]): p for p in o["products"]}
        for i in items:
            p = products.get(str(i.get("order_product_id")))
            if p is None or not 0 < int(i.get("quantity", 0)) <= p["quantity"] - p.get("quantity_shipped", 0):
                return error(400, "The field 'items' is invalid.")
        if not items:
            return error(400, "The field 'items' is invalid.")
        for i in items:
            p = products[str(i["order_product_id"])]
            p["quantity_shipped"] = p.get("quantity_shipped", 0) + int(i["quantity"])
        d["next_shipment"] = d.get("next_shipment", 0) + 1
        shipment = {"id": d["next_shipment"], "order_id": order_id, "customer_id": o.get("customer_id"),
                    "order_address_id": address["id"], "date_created": format_datetime(datetime.now(timezone.utc)),
                    "tracking_number": body.get("tracking_number", ""), "shipping_method": body.get("shipping_method", ""),
                    "shipping_provider": body.get("shipping_provider", ""), "tracking_carrier": body.get("tracking_carrier", ""),
                    "comments": body.get("comments", ""), "billing_address": o["billing_address"],
                    "shipping_address": address, "items": items}
        o.setdefault("shipments", []).append(shipment)
        done = all(p.get("quantity_shipped", 0) >= p["quantity"] for p in o["products"])
        o["status_id"], o["status"] = (2, "Shipped") if done else (3, "Partially Shipped")
    return reply(201, shipment)
