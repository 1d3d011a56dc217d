# Stands in for NetSuite SuiteTalk 2016_2 SOAP web services (netsuiteWS.NetSuiteService: SOAP 1.1,
# document/literal, https://webservices.netsuite.com/services/NetSuitePort_2016_2). Operations:
# getDataCenterUrls (answers this same host as the account's data center), search of sales orders
# with a TransactionSearchAdvanced (criteria type, status, dateCreated, tranId, entity; only the
# requested columns come back, one row per order, paged by the searchPreferences page size),
# searchMoreWithId, get of a sales order with its item lines, initialize of an item fulfilment from
# a sales order, add of an item fulfilment (recorded with its lines, package weight and tracking
# number; the order's lines and status move on), and logout. Every call but getDataCenterUrls needs
# a passport header (email, password, account, role) and, when one is sent, a known applicationId.
# Accounts, users, orders, searches and fulfilments live in the run folder's netsuite.json.
import math
import secrets
import time
import xml.etree.ElementTree as ET
from datetime import datetime, timezone
from xml.sax.saxutils import escape, quoteattr

import stub

HOSTS = ["webservices.netsuite.com"]
PATH = "/services/netsuiteport_2016_2"
DATA = "netsuite.json"
XSI = "http://www.w3.org/2001/XMLSchema-instance"
MSGS = "urn:messages_2016_2.platform.webservices.netsuite.com"
CORE = "urn:core_2016_2.platform.webservices.netsuite.com"
COMMON = "urn:common_2016_2.platform.webservices.netsuite.com"
SALES = "urn:sales_2016_2.transactions.webservices.netsuite.com"
PREFIXES = 'xmlns="%s" xmlns:platformCore="%s" xmlns:platformCommon="%s" xmlns:tranSales="%s"' % (
    MSGS, CORE, COMMON, SALES)
# Sales order statuses: the search values ("SalesOrd:B" or "_salesOrderPendingFulfillment") and the
# name a status column answers.
STATUSES = {"A": "pendingApproval", "B": "pendingFulfillment", "C": "cancelled", "D": "partiallyFulfilled",
            "E": "pendingBillingPartFulfilled", "F": "pendingBilling", "G": "fullyBilled", "H": "closed"}
FULFILLABLE = ("pendingFulfillment", "partiallyFulfilled", "pendingBillingPartFulfilled")
# TransactionSearchRowBasic columns this stand-in fills, in the schema's order.
COLUMNS = ["amount", "dateCreated", "entity", "internalId", "shipAddress", "shipAddress1", "shipAddress2",
           "shipAddress3", "shipAddressee", "shipAttention", "shipCity", "shipState", "shipZip", "status",
           "total", "tranId", "type"]
DEFAULT_PAGE_SIZE = 1000


class Fault(Exception):
    """Ends the request with a SOAP fault (sign-in and request errors)."""


class Failed(Exception):
    """Ends the operation with isSuccess="false" and one ERROR status detail."""

    def __init__(self, code, message):
        Exception.__init__(self, message)
        self.code = code


def handle(req):
    if req.path.lower() != PATH or req.method != "POST":
        return None
    try:
        root = ET.fromstring(req.body)
        op_el = child(root, "Body")[0]
    except Exception as e:
        return stub.soap_fault("Unreadable SOAP request: %s" % e)
    op = local(op_el.tag)
    fn = OPS.get(op)
    if fn is None or ns(op_el.tag) != MSGS:
        return stub.soap_fault("No such operation '%s'" % op)
    header = child(root, "Header")
    with stub.data(DATA) as d:
        try:
            ctx = {"host": "%s://%s" % (req.scheme, req.host)}
            if op != "getDataCenterUrls":
                ctx.update(sign_in(d, header))
            try:
                body = fn(d, ctx, op_el, header)
            except Failed as e:
                body = FAILED[op](status(False, e.code, str(e)))
        except Fault as e:
            return stub.soap_fault(str(e), "soap:Server.userException")
    inner = '<%sResponse %s>%s</%sResponse>' % (op, PREFIXES, body, op)
    return 200, stub.SOAP_HEADERS, stub._envelope(inner)


# ---- reading the request -------------------------------------------------------------------------

def local(tag):
    return tag.split("}")[-1]


def ns(tag):
    return tag[1:].split("}")[0] if tag.startswith("{") else ""


def child(el, name):
    if el is None:
        return None
    return next((c for c in el if local(c.tag) == name), None)


def text(el, name, default=""):
    c = child(el, name)
    return (c.text or "") if c is not None else default


def xsi_type(el):
    return local((el.get("{%s}type" % XSI) or "").split(":")[-1])


def number(s, what):
    try:
        return float(s)
    except ValueError:
        raise Fault("Invalid %s value: %s" % (what, s))


def parse_date(s):
    """An xsd:dateTime as sent by the client (7-digit fractions, offset or Z) -> aware datetime."""
    s = s.strip().replace("Z", "+00:00")
    if "." in s:
        head, frac = s.split(".", 1)
        i = 0
        while i < len(frac) and frac[i].isdigit():
            i += 1
        s = head + frac[i:]
    try:
        dt = datetime.fromisoformat(s)
    except ValueError:
        raise Fault("Invalid date value: %s" % s)
    return dt if dt.tzinfo else dt.replace(tzinfo=timezone.utc)


def sign_in(d, header):
    """Checks the passport header; returns the account's data and who signed in."""
    pp = child(header, "passport")
    if pp is None:
        if child(header, "tokenPassport") is not None:
            raise Fault("Token-based authentication is not enabled for this account.")
        raise Fault("You must log in before performing a web service operation.")
    acct_id = text(pp, "account")
    acct = d["accounts"].get(acct_id.upper())
    role = child(pp, "role")
    role_id = role.get("internalId", "") if role is not None else ""
    user = None
    if acct is not None:
        user = next((u for u in acct["users"] if u["email"].lower() == text(pp, "email").lower()), None)
    if user is None or user["password"] != text(pp, "password"):
        raise Fault("Invalid login attempt.")
    if role_id and role_id not in user["roles"]:
        raise Fault("Your role does not give you permission to log in with role %s." % role_id)
    app = child(header, "applicationInfo")
    if app is not None and text(app, "applicationId") not in acct["applications"]:
        raise Fault("Invalid application id: %s." % text(app, "applicationId"))
    page = child(header, "searchPreferences")
    size = int(number(text(page, "pageSize"), "pageSize")) if page is not None and text(page, "pageSize") else DEFAULT_PAGE_SIZE
    return {"account": acct_id.upper(), "acct": acct, "email": user["email"], "pageSize": size}


# ---- writing the answer --------------------------------------------------------------------------

def status(ok, code=None, message=None):
    if ok:
        return '<platformCore:status isSuccess="true"/>'
    return ('<platformCore:status isSuccess="false"><platformCore:statusDetail type="ERROR">'
            '<platformCore:code>%s</platformCore:code><platformCore:message>%s</platformCore:message>'
            '</platformCore:statusDetail></platformCore:status>' % (code, escape(message)))


def el(prefix, name, value):
    """<prefix:name>value</prefix:name> for a value that is not None or empty."""
    if value is None or value == "":
        return ""
    return "<%s:%s>%s</%s:%s>" % (prefix, name, value, prefix, name)


def ref(prefix, name, internal_id, label=None, rtype=None):
    t = ' type="%s"' % rtype if rtype else ""
    inner = "<platformCore:name>%s</platformCore:name>" % escape(label) if label else ""
    return '<%s:%s internalId=%s%s>%s</%s:%s>' % (prefix, name, quoteattr(str(internal_id)), t, inner, prefix, name)


def num(v):
    return repr(float(v))


def now_text():
    return datetime.now(timezone.utc).astimezone().isoformat(timespec="seconds")


# ---- orders --------------------------------------------------------------------------------------

def orders_of(d, ctx):
    return [o for o in d["orders"] if o["account"] == ctx["account"]]


def find_order(d, ctx, internal_id):
    o = next((o for o in orders_of(d, ctx) if o["internalId"] == internal_id), None)
    if o is None:
        raise Failed("RCRD_DSNT_EXIST", "That record does not exist. salesorder id=%s" % internal_id)
    return o


def remaining(line):
    return float(line["quantity"]) - float(line.get("quantityFulfilled", 0))


def total(o):
    return sum(float(l["amount"]) for l in o["lines"])


def column_value(o, name):
    s = o.get("ship", {})
    if name == "internalId":
        return ref("platformCore", "searchValue", o["internalId"])
    if name == "entity":
        return ref("platformCore", "searchValue", o["entity"]["internalId"])
    if name in ("amount", "total"):
        return el("platformCore", "searchValue", num(total(o)))
    if name == "dateCreated":
        return el("platformCore", "searchValue", o["dateCreated"])
    if name == "status":
        return el("platformCore", "searchValue", o["status"])
    if name == "type":
        return el("platformCore", "searchValue", "SalesOrd")
    if name == "tranId":
        return el("platformCore", "searchValue", escape(o["tranId"]))
    if name == "shipAddress":
        lines = [s.get(k, "") for k in ("attention", "addressee", "address1", "address2", "address3")]
        lines.append(("%s %s %s" % (s.get("city", ""), s.get("state", ""), s.get("zip", ""))).strip())
        return el("platformCore", "searchValue", escape("\n".join(x for x in lines if x)))
    key = {"shipAddressee": "addressee", "shipAttention": "attention", "shipCity": "city",
           "shipState": "state", "shipZip": "zip"}.get(name, name[4:].lower() if name.startswith("ship") else name)
    return el("platformCore", "searchValue", escape(s.get(key, "")))


def row(o, columns):
    cells = ""
    for name in COLUMNS:
        if name in columns:
            v = column_value(o, name)
            if v:
                cells += "<platformCommon:%s>%s</platformCommon:%s>" % (name, v, name)
    return ('<platformCore:searchRow xsi:type="tranSales:TransactionSearchRow"><tranSales:basic>%s</tranSales:basic>'
            '</platformCore:searchRow>' % cells)


# ---- search ----------------------------------------------------------------------------------------

def status_wanted(values):
    out = set()
    for v in values:
        if v.startswith("SalesOrd:") and v[9:] in STATUSES:
            out.add(STATUSES[v[9:]])
        elif v.startswith("_salesOrder") and len(v) > 11:
            name = v[11].lower() + v[12:]
            out.add({"billed": "fullyBilled"}.get(name, name))
        else:
            raise Failed("INVALID_SEARCH_VALUE", "Invalid status reference key %s." % v)
    return out


def multi(field):
    values = [c.text or "" for c in field if local(c.tag) == "searchValue"]
    return field.get("operator", "anyOf"), values


def multi_refs(field):
    values = [c.get("internalId", "") for c in field if local(c.tag) == "searchValue"]
    return field.get("operator", "anyOf"), values


def date_test(field):
    op = field.get("operator")
    want = parse_date(text(field, "searchValue"))
    tests = {"on": lambda t: t.date() == want.date(), "before": lambda t: t < want, "after": lambda t: t > want,
             "onOrBefore": lambda t: t <= want, "onOrAfter": lambda t: t >= want,
             "notOn": lambda t: t.date() != want.date(), "notBefore": lambda t: t >= want,
             "notAfter": lambda t: t <= want, "notOnOrBefore": lambda t: t > want,
             "notOnOrAfter": lambda t: t < want}
    if op not in tests:
        raise Failed("INVALID_SEARCH_OPERATOR", "Invalid search operator %s for dateCreated." % op)
    return lambda o: tests[op](parse_date(o["dateCreated"]))


def string_test(field):
    op = field.get("operator")
    want = text(field, "searchValue").lower()
    tests = {"is": lambda v: v == want, "isNot": lambda v: v != want, "contains": lambda v: want in v,
             "doesNotContain": lambda v: want not in v, "startsWith": lambda v: v.startswith(want),
             "doesNotStartWith": lambda v: not v.startswith(want), "empty": lambda v: v == "",
             "notEmpty": lambda v: v != "", "hasKeywords": lambda v: all(w in v for w in want.split())}
    if op not in tests:
        raise Failed("INVALID_SEARCH_OPERATOR", "Invalid search operator %s for tranId." % op)
    return lambda o: tests[op](o["tranId"].lower())


def criteria(basic):
    """The order tests that a TransactionSearchBasic asks for."""
    tests = []
    if basic is None:
        return tests
    for f in basic:
        name = local(f.tag)
        if name == "type":
            op, values = multi(f)
            hit = "_salesOrder" in values
            tests.append(lambda o, hit=hit, op=op: hit == (op == "anyOf"))
        elif name == "status":
            op, values = multi(f)
            want = status_wanted(values)
            tests.append(lambda o, want=want, op=op: (o["status"] in want) == (op == "anyOf"))
        elif name == "dateCreated":
            tests.append(date_test(f))
        elif name == "tranId":
            tests.append(string_test(f))
        elif name == "entity":
            op, values = multi_refs(f)
            tests.append(lambda o, values=values, op=op: (o["entity"]["internalId"] in values) == (op == "anyOf"))
        else:
            raise Failed("INVALID_SEARCH_FIELD_NAME", "This stand-in does not search on %s." % name)
    return tests


def search_page(d, ctx, sid, page):
    s = d["searches"].get(sid)
    if s is None or s["account"] != ctx["account"]:
        raise Failed("INVALID_SEARCH_MORE", "Your search has timed out or the search id is not valid.")
    n, size = len(s["rows"]), s["pageSize"]
    pages = int(math.ceil(n / float(size))) if n else 0
    if page < 1 or (pages and page > pages):
        raise Failed("INVALID_SEARCH_PAGE_INDEX", "Invalid page index %d; the search has %d pages." % (page, pages))
    by_id = {o["internalId"]: o for o in orders_of(d, ctx)}
    rows = "".join(row(by_id[i], s["columns"]) for i in s["rows"][(page - 1) * size:page * size] if i in by_id)
    return ('<platformCore:searchResult>%s<platformCore:totalRecords>%d</platformCore:totalRecords>'
            '<platformCore:pageSize>%d</platformCore:pageSize><platformCore:totalPages>%d</platformCore:totalPages>'
            '<platformCore:pageIndex>%d</platformCore:pageIndex><platformCore:searchId>%s</platformCore:searchId>'
            '<platformCore:searchRowList>%s</platformCore:searchRowList></platformCore:searchResult>'
            % (status(True), n, size, pages, page, sid, rows))


def search(d, ctx, op_el, header):
    rec = child(op_el, "searchRecord")
    kind = xsi_type(rec) if rec is not None else ""
    if kind == "TransactionSearchAdvanced":
        basic = child(child(rec, "criteria"), "basic")
        cols = child(child(rec, "columns"), "basic")
        columns = [local(c.tag) for c in cols] if cols is not None else ["internalId"]
    elif kind == "TransactionSearchBasic":
        basic, columns = rec, ["internalId"]
    else:
        raise Failed("INVALID_SRCH_TYP", "This stand-in searches transactions only, not %s." % (kind or "nothing"))
    tests = criteria(basic)
    found = sorted((o for o in orders_of(d, ctx) if all(t(o) for t in tests)), key=lambda o: o["dateCreated"])
    size = min(max(ctx["pageSize"], 5), DEFAULT_PAGE_SIZE)
    sid = "WEBSERVICES_%s_%s" % (ctx["account"], secrets.token_hex(12))
    d["searches"][sid] = {"account": ctx["account"], "rows": [o["internalId"] for o in found], "columns": columns,
                          "pageSize": size, "created": time.time()}
    for old in [k for k, v in d["searches"].items() if v["created"] < time.time() - 3600]:
        del d["searches"][old]
    return search_page(d, ctx, sid, 1)


def searchMoreWithId(d, ctx, op_el, header):
    return search_page(d, ctx, text(op_el, "searchId"), int(number(text(op_el, "pageIndex"), "pageIndex")))


# ---- get / initialize / add -----------------------------------------------------------------------

def read_response(record):
    return "<readResponse>%s%s</readResponse>" % (status(True), record)


def get(d, ctx, op_el, header):
    r = child(op_el, "baseRef")
    if r is None or r.get("type") != "salesOrder":
        raise Failed("INVALID_RCRD_TYPE", "This stand-in reads sales orders only.")
    o = find_order(d, ctx, r.get("internalId", ""))
    items = "".join(
        "<tranSales:item>%s%s%s%s%s</tranSales:item>" % (
            ref("tranSales", "item", l["item"]["internalId"], l["item"]["name"]), el("tranSales", "line", l["line"]),
            el("tranSales", "quantity", num(l["quantity"])), el("tranSales", "amount", num(l["amount"])),
            el("tranSales", "quantityFulfilled", num(l.get("quantityFulfilled", 0))))
        for l in o["lines"])
    return read_response(
        '<record xsi:type="tranSales:SalesOrder" internalId=%s>%s%s%s%s<tranSales:itemList>%s</tranSales:itemList></record>'
        % (quoteattr(o["internalId"]), el("tranSales", "createdDate", o["dateCreated"]),
           ref("tranSales", "entity", o["entity"]["internalId"], o["entity"]["name"]),
           el("tranSales", "tranId", escape(o["tranId"])), el("tranSales", "status", o["status"]), items))


def initialize(d, ctx, op_el, header):
    rec = child(op_el, "initializeRecord")
    r = child(rec, "reference")
    if text(rec, "type") != "itemFulfillment" or r is None or r.get("type") != "salesOrder":
        raise Failed("INVALID_INITIALIZE_ARG", "This stand-in initializes item fulfillments from sales orders only.")
    o = find_order(d, ctx, r.get("internalId", ""))
    lines = [l for l in o["lines"] if remaining(l) > 0]
    if o["status"] not in FULFILLABLE or not lines:
        raise Failed("INVALID_INITIALIZE_REF", "You can not initialize itemfulfillment: invalid reference %s."
                     % o["internalId"])
    loc = ctx["acct"]["defaultLocation"]
    items = "".join(
        "<tranSales:item>%s%s%s%s%s</tranSales:item>" % (
            ref("tranSales", "location", loc, ctx["acct"]["locations"][loc]),
            el("tranSales", "quantity", num(remaining(l))),
            ref("tranSales", "item", l["item"]["internalId"], l["item"]["name"]),
            el("tranSales", "orderLine", l["line"]), el("tranSales", "quantityRemaining", num(remaining(l))))
        for l in lines)
    return read_response(
        '<record xsi:type="tranSales:ItemFulfillment">%s<tranSales:itemList>%s</tranSales:itemList></record>'
        % (ref("tranSales", "createdFrom", o["internalId"], "Sales Order #" + o["tranId"]), items))


def add(d, ctx, op_el, header):
    rec = child(op_el, "record")
    if rec is None or xsi_type(rec) != "ItemFulfillment":
        raise Failed("INVALID_RCRD_TYPE", "This stand-in adds item fulfillments only.")
    src = child(rec, "createdFrom")
    if src is None:
        raise Failed("USER_ERROR", "Please enter value(s) for: Created From")
    o = find_order(d, ctx, src.get("internalId", ""))
    if o["status"] not in FULFILLABLE:
        raise Failed("USER_ERROR", "Sales order %s has nothing left to fulfill." % o["tranId"])
    by_line = {str(l["line"]): l for l in o["lines"]}
    shipped = []
    for it in child(rec, "itemList") or []:
        line = by_line.get(text(it, "orderLine"))
        if line is None:
            raise Failed("INVALID_LINE_ID", "Invalid orderLine %s for sales order %s." % (text(it, "orderLine"), o["tranId"]))
        loc = child(it, "location")
        if loc is not None and loc.get("internalId") not in ctx["acct"]["locations"]:
            raise Failed("INVALID_KEY_OR_REF", "Invalid location reference key %s." % loc.get("internalId"))
        qty = number(text(it, "quantity", "0") or "0", "quantity")
        if qty < 0 or qty > remaining(line):
            raise Failed("USER_ERROR", "You can not fulfill more than %s of %s." % (remaining(line), line["item"]["name"]))
        if qty > 0:
            shipped.append((line, qty))
    if not shipped:
        raise Failed("USER_ERROR", "You must enter at least one line item for this transaction.")
    packages = []
    for p in child(rec, "packageList") or []:
        w = number(text(p, "packageWeight", "0") or "0", "packageWeight")
        if w <= 0:
            raise Failed("USER_ERROR", "Please enter value(s) for: Package Weight")
        packages.append({"packageWeight": w, "packageTrackingNumber": text(p, "packageTrackingNumber")})
    d["lastId"] += 1
    f = {"internalId": str(d["lastId"]), "tranId": "IF%d" % d["lastId"], "account": ctx["account"],
         "createdFrom": o["internalId"], "salesOrder": o["tranId"], "createdBy": ctx["email"], "created": now_text(),
         "lines": [{"orderLine": l["line"], "item": l["item"]["name"], "quantity": q} for l, q in shipped],
         "packages": packages}
    for l, q in shipped:
        l["quantityFulfilled"] = float(l.get("quantityFulfilled", 0)) + q
    o["status"] = "pendingBilling" if all(remaining(l) <= 0 for l in o["lines"]) else "partiallyFulfilled"
    d["fulfillments"].append(f)
    return ('<writeResponse>%s<baseRef xsi:type="platformCore:RecordRef" internalId="%s" type="itemFulfillment"/>'
            '</writeResponse>' % (status(True), f["internalId"]))


def logout(d, ctx, op_el, header):
    return "<platformCore:sessionResponse>%s</platformCore:sessionResponse>" % status(True)


def getDataCenterUrls(d, ctx, op_el, header):
    acct = text(op_el, "account").upper()
    if acct not in d["accounts"]:
        raise Failed("INVALID_ACCT", "Invalid account number %s." % text(op_el, "account"))
    return ("<platformCore:getDataCenterUrlsResult>%s<platformCore:dataCenterUrls>"
            "<platformCore:restDomain>%s</platformCore:restDomain>"
            "<platformCore:webservicesDomain>%s</platformCore:webservicesDomain>"
            "<platformCore:systemDomain>%s</platformCore:systemDomain>"
            "</platformCore:dataCenterUrls></platformCore:getDataCenterUrlsResult>"
            % (status(True), ctx["host"], ctx["host"], ctx["host"]))


OPS = {"getDataCenterUrls": getDataCenterUrls, "search": search, "searchMoreWithId": searchMoreWithId,
       "get": get, "initialize": initialize, "add": add, "logout": logout}
# How each operation answers a failure (a status with isSuccess="false").
FAILED = {"getDataCenterUrls": lambda s: "<platformCore:getDataCenterUrlsResult>%s</platformCore:getDataCenterUrlsResult>" % s,
          "search": lambda s: "<platformCore:searchResult>%s</platformCore:searchResult>" % s,
          "searchMoreWithId": lambda s: "<platformCore:searchResult>%s</platformCore:searchResult>" % s,
          "get": lambda s: "<readResponse>%s</readResponse>" % s,
          "initialize": lambda s: "<readResponse>%s</readResponse>" % s,
          "add": lambda s: "<writeResponse>%s</writeResponse>" % s,
          "logout": lambda s: "<platformCore:sessionResponse>%s</platformCore:sessionResponse>" % s}
