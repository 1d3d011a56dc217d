# Stands in for Shopify's Admin REST API at the shop address the user types (https://localhost, the
# store's Domain "localhost"): orders (GET orders.json with status and created_at_min, also under
# /admin/api/<version>/), fulfillments with tracking (POST orders/<id>/fulfillments.json) and carrier
# services (POST carrier_services.json). Requests carry the access token in X-Shopify-Access-Token.
# Tokens, orders (created age_hours before the request), fulfillments and carrier services live in the
# run folder's shopify.json.
import json
import re
from datetime import datetime, timedelta

import stub

LOCALHOST_PREFIXES = ["/admin/"]
DATA = "shopify.json"


def reply(status, obj):
    return status, {"Content-Type": "application/json; charset=utf-8"}, json.dumps(obj)


def handle(req):
    d = stub.load(DATA)
    if req.headers.get("X-Shopify-Access-Token") not in d["tokens"]:
        return reply(401, {"errors": "[API] Invalid API key or access token (unrecognized login or wrong password)"})
    path = re.sub(r"^/admin(/api/[0-9]{4}-[0-9]{2})?", "", req.path)
    if req.method == "GET" and path == "/orders.json":
        return orders(d, req.query)
    m = re.fullmatch(r"/orders/(\d+)/fulfillments\.json", path)
    if req.method == "POST" and m:
        return fulfil(int(m.group(1)), req.json().get("fulfillment") or {})
    if req.method == "POST" and path == "/carrier_services.json":
        return add_carrier_service(req.json().get("carrier_service") or {})
    return reply(404, {"errors": "Not Found"})


def created(o):
    return (datetime.now() - timedelta(hours=o["age_hours"])).astimezone().replace(microsecond=0)


def orders(d, query):
    status = query.get("status", "open")
    since = query.get("created_at_min")
    if since:
        since = datetime.fromisoformat(since.replace("Z", "+00:00"))
        since = since if since.tzinfo else since.astimezone()
    out = []
    for o in d["orders"]:
        state = "cancelled" if o.get("cancelled") else "closed" if o.get("closed") else "open"
        if status != "any" and status != state or since and created(o) < since:
            continue
        order = {k: v for k, v in o.items() if k not in ("age_hours", "closed", "cancelled")}
        order["created_at"] = created(o).isoformat()
        order["closed_at"] = order["created_at"] if state == "closed" else None
        order["cancelled_at"] = order["created_at"] if state == "cancelled" else None
        order.setdefault("fulfillments", [])
        out.append(order)
    return reply(200, {"orders": out})


def fulfil(order_id, f):
    with stub.data(DATA) as d:
        o = next((o for o in d["orders"] if o["id"] == order_id), None)
        if o is None:
            return reply(404, {"errors": "Not Found"})
        if not f.get("tracking_number"):
            return reply(422, {"errors": {"tracking_number": ["can't be blank"]}})
        lines = {str(li["id"]): li for li in o["line_items"]}
        wanted = [str(li.get("id")) for li in f.get("line_items") or []] or list(lines)
        if any(w not in lines for w in wanted):
            return reply(422, {"errors": {"line_items": ["are invalid"]}})
        d["next_id"] = d.get("next_id", 255858046) + 1
        ful = {"id": d["next_id"], "order_id": order_id, "status": "success",
               "created_at": datetime.now().astimezone().replace(microsecond=0).isoformat(),
               "tracking_company": f.get("tracking_company"), "tracking_number": f["tracking_number"],
               "line_items": [lines[w] for w in wanted]}
        o.setdefault("fulfillments", []).append(ful)
        done = {str(li["id"]) for x in o["fulfillments"] for li in x["line_items"]}
        o["fulfillment_status"] = "fulfilled" if done >= set(lines) else "partial"
    return reply(201, {"fulfillment": ful})


def add_carrier_service(cs):
    with stub.data(DATA) as d:
        have = d.setdefault("carrier_services", [])
        if not cs.get("callback_url"):
            return reply(422, {"errors": {"callback_url": ["can't be blank"]}})
        if any(c["name"] == cs.get("name") for c in have):
            return reply(422, {"errors": {"base": ["%s is already configured" % cs.get("name")]}})
        d["next_id"] = d.get("next_id", 255858046) + 1
        new = {"id": d["next_id"], "name": cs.get("name"), "active": True,
               "service_discovery": bool(cs.get("service_discovery")), "carrier_service_type": "api",
               "format": "json", "callback_url": cs["callback_url"]}
        have.append(new)
    return reply(201, {"carrier_service": new})
