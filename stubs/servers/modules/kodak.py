# Stands in for Kodak's REST adapter for its shipping partners, at the site address the user types
# (https://localhost/RESTAdapter/): IO114DeliveryExtract hands out deliveries waiting to ship, at most
# "batch" deliveries not handed out before per call, or the one delivery a {'Delivery':'<number>'}
# body names ("DeliveryExtract":[""] when there is none); IO114DeliveryTracking records the tracking
# of a delivery. Bodies are Python-style dicts with single quotes. Basic credentials are asked for
# with a 401 challenge. Users, deliveries and the tracking received live in the run folder's kodak.json.
import ast
import base64
import json
from datetime import datetime

import stub

LOCALHOST_PREFIXES = ["/RESTAdapter/"]
DATA = "kodak.json"
CHALLENGE = {"WWW-Authenticate": 'Basic realm="RESTAdapter"', "Content-Type": "text/html"}


def reply(obj):
    return 200, {"Content-Type": "application/json"}, json.dumps(obj)


def handle(req):
    if req.method != "POST":
        return None
    d = stub.load(DATA)
    auth = req.headers.get("Authorization") or ""
    user, _, password = base64.b64decode(auth[6:]).decode().partition(":") if auth.startswith("Basic ") else ("", "", "")
    if not any(a["user"] == user and a["password"] == password for a in d["users"]):
        return 401, CHALLENGE, "<html><head><title>Error Report</title></head><body><h4>Http Status Code: 401</h4>" \
                               "<b>Error:</b> Unauthorized<br><b>Details:</b> The user is not authenticated.</body></html>"
    try:
        body = ast.literal_eval(req.text().strip() or "{}")
    except (ValueError, SyntaxError):
        return 400, {"Content-Type": "text/plain"}, "Unreadable request body"
    action = req.path[len("/RESTAdapter/"):]
    if action == "IO114DeliveryExtract":
        return extract(str(body.get("Delivery", "")).strip())
    if action == "IO114DeliveryTracking":
        return track(body)
    return None


def extract(number):
    with stub.data(DATA) as d:
        waiting = [x for x in d["deliveries"] if "tracking" not in x]
        if number:
            out = [x for x in waiting if x["DeliveryNumber"] == number]
        else:
            out = [x for x in waiting if not x.get("extracted")][:d["batch"]]
        for x in out:
            x["extracted"] = True
        rows = [{k: v for k, v in x.items() if k != "extracted"} for x in out] or [""]
    return reply({"MT_IO0114_DeliveryExtract": {"DeliveryExtract": rows}})


def track(body):
    with stub.data(DATA) as d:
        x = next((x for x in d["deliveries"] if x["DeliveryNumber"] == str(body.get("id", ""))), None)
        if x is None:
            return 404, {"Content-Type": "application/json"}, json.dumps(
                {"MT_IO0114_DeliveryTracking": {"Status": "E", "Message": "Delivery %s not found" % body.get("id")}})
        x["tracking"] = {"tracking": body.get("tracking"), "carrier": body.get("carrier"), "method": body.get("method"),
                         "received": datetime.now().isoformat(timespec="seconds")}
    return reply({"MT_IO0114_DeliveryTracking": {"Status": "S", "Delivery": x["DeliveryNumber"]}})
