# Stands in for VeraCore's ShippingSync web service (wsVeracoreTracking.ShippingSync: SOAP 1.1,
# namespace http://sma-promail/, https://warehouse-tenant.example/PMWarehouse/Services/shippingsync.asmx),
# operations GetShippingInformation (packages received in a date range, with their item lines) and
# UpdateTrackingInformation (tracking recorded on the package). Each call's AuthenticationHeader is
# checked. Users and packages live in the run folder's veracore.json; a package given as
# ReceivedHoursAgo gets its ReceiptDate fixed the first time the data is read.
import re
import time
import xml.etree.ElementTree as ET
from datetime import datetime, timedelta, timezone
from xml.sax.saxutils import escape

import stub

HOSTS = ["warehouse-tenant.example"]
PATH = "/pmwarehouse/services/shippingsync.asmx"
NS = "http://sma-promail/"
DATA = "veracore.json"
# ShippingInformation's elements in the order the service's schema gives them (those kept here).
FIELDS = ["PackageID", "OrderID", "PurchaseOrderNumber", "CarrierCode", "PackageType", "CombinedWeight",
          "ShipToName", "ShipToContact", "ShipToAddress1", "ShipToAddress2", "ShipToAddress3", "ShipToCountry",
          "ShipToZip", "ShipToCity", "ShipToState", "ShipToPhone", "Status", "Carrier", "Service",
          "ReceiptDate", "ShipToEmail"]
TRACK_FIELDS = ["TrackingID", "ShipDate", "ServiceType", "PackageType", "Initials", "Weight", "PublishedFreight"]


class Fault(Exception):
    pass


def handle(req):
    if req.path.lower() != PATH or req.method != "POST":
        return None
    try:
        root = ET.fromstring(req.body)
        op_el = root.find("{%s}Body" % stub.SOAP_ENV)[0]
    except Exception as e:
        return stub.soap_fault("Unreadable SOAP request: %s" % e)
    op = op_el.tag.split("}")[-1]
    fn = OPS.get(op)
    if fn is None or not op_el.tag.startswith("{%s}" % NS):
        return stub.soap_fault("Server did not recognize the value of HTTP Header SOAPAction: %s."
                               % req.headers.get("SOAPAction", ""))
    with stub.data(DATA) as d:
        try:
            authenticate(d, root)
            result = fn(d, op_el)
        except Fault as e:
            return stub.soap_fault(str(e))
    inner = '<%sResponse xmlns="%s"><%sResult>%s</%sResult></%sResponse>' % (op, NS, op, result, op, op)
    return 200, stub.SOAP_HEADERS, stub._envelope(inner)


def q(name):
    return "{%s}%s" % (NS, name)


def text(el, name):
    c = el.find(q(name))
    return (c.text or "") if c is not None else ""


def authenticate(d, root):
    h = root.find("{%s}Header/%s" % (stub.SOAP_ENV, q("AuthenticationHeader")))
    if h is None or d["users"].get(text(h, "Username")) != text(h, "Password"):
        raise Fault("Authentication failed: invalid user name or password.")


def parse_date(s):
    """An xsd:dateTime as .NET writes it (7-digit fraction, offset or Z or none) -> aware UTC datetime."""
    m = re.match(r"(\d{4}-\d\d-\d\dT\d\d:\d\d:\d\d)(\.\d+)?(Z|[+-]\d\d:\d\d)?$", s.strip())
    if not m:
        raise Fault("Invalid date: %s" % s)
    t = datetime.strptime(m.group(1), "%Y-%m-%dT%H:%M:%S")
    if m.group(2):
        t += timedelta(microseconds=int(float(m.group(2)) * 1e6))
    z = m.group(3)
    if z and z != "Z":
        sign = 1 if z[0] == "+" else -1
        t -= sign * timedelta(hours=int(z[1:3]), minutes=int(z[4:6]))
    elif not z:  # no offset: the server's local time
        t = t.replace(tzinfo=datetime.now().astimezone().tzinfo).astimezone(timezone.utc).replace(tzinfo=None)
    return t.replace(tzinfo=timezone.utc)


def utc(t):
    return t.strftime("%Y-%m-%dT%H:%M:%SZ")


def fix_dates(d):
    for p in d["packages"]:
        if "ReceiptDate" not in p:
            p["ReceiptDate"] = utc(datetime.now(timezone.utc) - timedelta(hours=p.pop("ReceivedHoursAgo")))


def element(name, fields, obj):
    return "<%s>%s</%s>" % (name, "".join("<%s>%s</%s>" % (f, escape(str(obj[f])), f)
                                           for f in fields if obj.get(f) is not None), name)


def GetShippingInformation(d, el):
    fix_dates(d)
    start = parse_date(text(el, "startDate"))
    end_el = el.find(q("endDate"))
    nil = end_el is None or end_el.get("{http://www.w3.org/2001/XMLSchema-instance}nil") == "true"
    end = datetime.now(timezone.utc) if nil else parse_date(end_el.text or "")
    found = [p for p in d["packages"] if not p.get("Tracking") and start <= parse_date(p["ReceiptDate"]) <= end]
    out = "<ShippingInformation>%s</ShippingInformation>" % "".join(
        element("ShippingInformation", FIELDS, p) for p in found)
    if text(el, "includeDetails") == "true":
        out += "<ShippingInformationDetails>%s</ShippingInformationDetails>" % "".join(
            element("ShippingInformationDetails", ["PackageID", "ProductID", "Description", "Quantity"],
                    dict(i, PackageID=p["PackageID"])) for p in found for i in p.get("Items", []))
    return out


def UpdateTrackingInformation(d, el):
    done = []
    for t in el.findall("%s/%s" % (q("tracking"), q("TrackingInformation"))):
        pkg = next((p for p in d["packages"] if p["PackageID"] == text(t, "ShippedPackageIdentifier")), None)
        if pkg is None:
            continue
        d["last_seq"] += 1
        rec = {f: text(t, f) for f in TRACK_FIELDS}
        rec.update(SeqID=d["last_seq"], PostDate=time.strftime("%Y-%m-%dT%H:%M:%SZ", time.gmtime()))
        pkg.setdefault("Tracking", []).append(rec)
        pkg["Status"] = "Shipped"
        done.append({"SeqID": d["last_seq"], "FKey": pkg["FKey"], "ShippedPackageIdentifier": pkg["PackageID"]})
    return "<TrackingInformation>%s</TrackingInformation>" % "".join(
        element("ShortTrackingInformation", ["SeqID", "FKey", "ShippedPackageIdentifier"], s) for s in done)


OPS = {"GetShippingInformation": GetShippingInformation, "UpdateTrackingInformation": UpdateTrackingInformation}
