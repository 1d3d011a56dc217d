# Stands in for a WooCommerce store's REST API at the site address the user types: wp-json/wc/v2
# (GET orders with status, per_page and page; GET/PUT orders/<id>; POST orders/<id>/notes) and the
# legacy wc-api/v1-v3 (GET orders with status, filter[limit] and page; PUT orders/<id>; POST
# orders/<id>/notes). Over https the consumer key and secret come as Basic credentials or
# as consumer_key/consumer_secret; over http as an OAuth 1.0a query (HMAC-SHA1 or HMAC-SHA256, key
# secret&). Keys, orders (created age_hours before the request) and the notes added (the tracking
# pushed) live in the run folder's woocommerce.json.
import base64
import hashlib
import hmac
import json
import re
import time
import urllib.parse
from datetime import datetime, timedelta, timezone

import stub

LOCALHOST_PREFIXES = ["/wp-json/wc/", "/wc-api/"]
DATA = "woocommerce.json"
STATUSES = ("pending", "processing", "on-hold", "completed", "cancelled", "refunded", "failed")


def reply(status, obj):
    return status, {"Content-Type": "application/json; charset=UTF-8"}, json.dumps(obj)


def error(legacy, status, code, message):
    if legacy:
        return reply(status, {"errors": [{"code": code.replace("woocommerce_rest_", "woocommerce_api_"), "message": message}]})
    return reply(status, {"code": code, "message": message, "data": {"status": status}})


def handle(req):
    m = re.match(r"^/(wp-json/wc/v[23]|wc-api/v[123])/(.*?)/?$", req.path)
    if not m:
        return None
    legacy = m.group(1).startswith("wc-api")
    d = stub.load(DATA)
    refused = authenticate(req, d, legacy)
    if refused:
        return refused
    route = m.group(2)
    if req.method == "GET" and route == "orders":
        return list_orders(d, req.query, legacy)
    m = re.fullmatch(r"orders/(\d+)(/notes(?:/(\d+))?)?", route)
    if not m:
        return error(legacy, 404, "rest_no_route", "No route was found matching the URL and request method")
    with stub.data(DATA) as d:
        o = next((o for o in d["orders"] if o["id"] == int(m.group(1))), None)
        if o is None:
            return error(legacy, 404, "woocommerce_rest_shop_order_invalid_id", "Invalid ID.")
        body = req.json() if req.body else {}
        if m.group(2) is None and req.method == "GET":
            return reply(200, {"order": legacy_json(o)} if legacy else v2_json(o))
        if m.group(2) is None and req.method in ("PUT", "POST"):
            change = body.get("order", {}) if legacy else body
            if "status" in change:
                if change["status"] not in STATUSES:
                    return error(legacy, 400, "rest_invalid_param", "Invalid parameter(s): status")
                o["status"] = change["status"]
            return reply(200, {"order": legacy_json(o)} if legacy else v2_json(o))
        notes = o.setdefault("notes", [])
        if req.method == "POST" and m.group(3) is None:
            d["next_note"] = d.get("next_note", 300) + 1
            change = body.get("order_note", {}) if legacy else body
            note = {"id": d["next_note"], "date_created": local_now(), "note": change.get("note", ""),
                    "customer_note": bool(change.get("customer_note"))}
            notes.append(note)
            return reply(201, {"order_note": note} if legacy else note)
    return error(legacy, 404, "rest_no_route", "No route was found matching the URL and request method")


def authenticate(req, d, legacy):
    q = dict(req.query)
    auth = req.headers.get("Authorization") or ""
    if req.scheme == "https":
        if auth.startswith("Basic "):
            key, _, secret = base64.b64decode(auth[6:]).decode().partition(":")
        else:
            key, secret = q.get("consumer_key", ""), q.get("consumer_secret", "")
        account = next((a for a in d["keys"] if a["key"] == key), None)
        if account is None:
            return error(legacy, 401, "woocommerce_rest_authentication_error", "Consumer key is invalid.")
        if account["secret"] != secret:
            return error(legacy, 401, "woocommerce_rest_authentication_error", "Consumer secret is invalid.")
        return None
    key = q.get("oauth_consumer_key", "")
    account = next((a for a in d["keys"] if a["key"] == key), None)
    if account is None:
        return error(legacy, 401, "woocommerce_rest_authentication_error", "Consumer key is invalid.")
    method = q.get("oauth_signature_method", "")
    if method not in ("HMAC-SHA1", "HMAC-SHA256"):
        return error(legacy, 401, "woocommerce_rest_authentication_error", "Invalid signature - signature method is invalid.")
    if abs(time.time() - int(q.get("oauth_timestamp", "0") or 0)) > 15 * 60:
        return error(legacy, 401, "woocommerce_rest_authentication_error", "Invalid timestamp.")
    given = q.pop("oauth_signature", "")
    enc = lambda s: urllib.parse.quote(s, safe="~")
    params = "&".join("%s=%s" % (enc(k), enc(v)) for k, v in sorted(q.items()))
    url = "http://%s%s" % (req.headers.get("Host") or "localhost", req.path)
    base = "&".join((req.method, enc(url), enc(params)))
    digest = hashlib.sha1 if method == "HMAC-SHA1" else hashlib.sha256
    wanted = base64.b64encode(hmac.new((account["secret"] + "&").encode(), base.encode(), digest).digest()).decode()
    if not hmac.compare_digest(wanted, given):
        return error(legacy, 401, "woocommerce_rest_authentication_error", "Invalid signature - provided signature does not match.")
    return None


def created(o):
    return datetime.now() - timedelta(hours=o["age_hours"])


def local_now():
    return datetime.now().replace(microsecond=0).isoformat()


def list_orders(d, q, legacy):
    status = q.get("status", "any")
    found = [o for o in d["orders"] if status == "any" or o["status"] == status]
    size = int(q.get("filter[limit]", 10)) if legacy else min(int(q.get("per_page", 10)), 100)
    page = int(q.get("page", 1))
    if size > 0:
        found = found[(page - 1) * size:page * size]
    if legacy:
        return reply(200, {"orders": [legacy_json(o) for o in found]})
    return reply(200, [v2_json(o) for o in found])


def v2_json(o):
    out = {k: v for k, v in o.items() if k not in ("age_hours", "notes")}
    out["date_created"] = created(o).replace(microsecond=0).isoformat()
    out["date_created_gmt"] = created(o).astimezone(timezone.utc).replace(microsecond=0, tzinfo=None).isoformat()
    return out


def legacy_json(o):
    return {"id": o["id"], "order_number": o["id"], "status": o["status"], "total": o.get("total"),
            "created_at": created(o).astimezone(timezone.utc).strftime("%Y-%m-%dT%H:%M:%SZ"),
            "billing_address": o["billing"], "shipping_address": o["shipping"],
            "line_items": [dict(li, price="%.2f" % li["price"]) for li in o["line_items"]]}
