# Stands in for the Panda shipping service (panda.shipping: SOAP 1.1, namespace http://pritenex.com/,
# https://service.example and https://dev.example /services/shipping.asmx). Accounts, rate table,
# labels, funds and address books live in the run folder's panda.json. Each operation takes one JSON
# string and answers one (shapes in shared STANDINS.md).
import json
import math
import time

import stub

HOSTS = ["service.example", "dev.example"]
PATH = "/services/shipping.asmx"
NS = "http://pritenex.com/"
DATA = "panda.json"
PARAM = {"getDAPuid": "vals", "reprint": "tracking"}  # every other operation: jsonParms
DOMESTIC = ("", "US", "USA", "UNITED STATES", "UNITED STATES OF AMERICA")


class Refusal(Exception):
    pass


def handle(req):
    if req.path.lower() != PATH or req.method != "POST":
        return None
    try:
        op, ns, params = stub.soap_request(req.body)
    except Exception as e:
        return stub.soap_fault("Unreadable SOAP request: %s" % e)
    fn = OPS.get(op)
    if fn is None or ns != NS:
        return stub.soap_fault("Server did not recognize the operation %s {%s}" % (op, ns))
    arg = params.get(PARAM.get(op, "jsonParms"), "")
    with stub.data(DATA) as d:
        try:
            result = fn(d, arg, req.client)
        except Refusal as e:
            if op == "addtoaddressBook":
                return stub.soap_fault(str(e))
            result = str(e) if op == "getDAPuid" else json.dumps(
                {"success": "false", "message": str(e)} if op != "login" else
                {"success": "false", "error": {"message": str(e)}})
    return stub.soap_reply(op, NS, result, "xsd:string" if op == "login" else None)


# ---- helpers -------------------------------------------------------------------------------

def parse(arg):
    try:
        j = json.loads(arg) if isinstance(arg, str) else arg
    except ValueError:
        raise Refusal("The request is not valid JSON")
    return j


def obj(v):
    """An address given as a JSON object or as a JSON string (fromaddress()/toaddress())."""
    if isinstance(v, str) and v.strip():
        try:
            v = json.loads(v)
        except ValueError:
            return {}
    return v if isinstance(v, dict) else {}


def num(v):
    try:
        return float(str(v).replace("$", "").replace(",", "").strip() or 0)
    except ValueError:
        raise Refusal("'%s' is not a number" % v)


def money(x):
    return "%.2f" % round(x + 1e-9, 2)


def find_account(d, key, value):
    for a in d["accounts"]:
        if str(a[key]).lower() == str(value).lower():
            return a
    return None


def identify(d, j, client):
    """The account: username + password (or pwd), else accountid / profile AC_BASE, else the last
    login from this client."""
    if isinstance(j, dict) and j.get("username"):
        a = find_account(d, "username", j["username"])
        if a is None or a["password"] != (j.get("password") or j.get("pwd") or ""):
            raise Refusal("Invalid username or password")
        return a
    acc = isinstance(j, dict) and (j.get("accountid") or obj(j.get("profile")).get("AC_BASE"))
    if acc:
        a = find_account(d, "AC_BASE", acc)
        if a is None:
            raise Refusal("Unknown account %s" % acc)
        return a
    user = d.setdefault("sessions", {}).get(client)
    if user and find_account(d, "username", user):
        return find_account(d, "username", user)
    raise Refusal("No account given; log in first")


def profile_of(a):
    return {k: v for k, v in a.items() if k not in ("password", "labels", "addressbook", "dap")}


def domestic(addr):
    return str(addr.get("country") or "").strip().upper() in DOMESTIC


def addresses(j):
    """(from, to) address objects: `from` (its `alt` when present) and `to`, else the flat
    from*/to* fields of getRatesRequestJSON."""
    frm = obj(j.get("from"))
    if obj(frm.get("alt")):
        frm = obj(frm.get("alt"))
    if not frm:
        frm = {"company": j.get("fromcompany", ""), "address1": j.get("fromaddress", ""),
               "city": j.get("fromcity", ""), "state": j.get("fromstate", ""),
               "zip": j.get("fromzip", ""), "country": j.get("fromcountry", ""), "phone": j.get("fromphone", "")}
    to = obj(j.get("to"))
    if not to:
        to = {"company": j.get("tocompany", ""), "address1": j.get("toaddress", ""),
              "city": j.get("tocity", ""), "state": j.get("tostate", ""),
              "zip": j.get("tozip", ""), "country": j.get("tocountry", ""), "phone": j.get("tophone", "")}
    return frm, to


def pieces(j):
    """[(pounds, length, width, height)]: the packages list when it has any, else the package boxes."""
    pk = j.get("packages")
    if isinstance(pk, str):
        try:
            pk = json.loads(pk or "[]")
        except ValueError:
            pk = []
    items = [obj(p) for p in (pk or []) if obj(p)] or [j]
    out = []
    for p in items:
        w = num(p.get("pounds", 0)) + num(p.get("ounces", 0)) / 16
        if w <= 0:
            raise Refusal("The package weight must be more than zero")
        out.append((w, num(p.get("length", 0)), num(p.get("width", 0)), num(p.get("height", 0))))
    return out


def zone(frm, to):
    a, b = str(frm.get("zip") or "")[:3], str(to.get("zip") or "")[:3]
    if not (a.isdigit() and b.isdigit()):
        return 5
    return 1 + min(7, abs(int(a) - int(b)) // 125)


def truthy(v):
    return v is True or str(v).lower() == "true"


def rates(d, j):
    """{carrier: {service: price}} for the request's packages, options and route."""
    frm, to = addresses(j)
    intl = not domestic(to)
    if not intl and not str(to.get("zip") or "").strip():
        raise Refusal("The destination ZIP code is required")
    z = zone(frm, to)
    table, extra = d["rates"], d["surcharges"]
    out = {}
    for carrier, services in table.items():
        need = d["carrier_needs"].get(carrier)
        if need and not j.get(need) and not obj(j.get("dap")).get("uid"):
            continue
        for service, r in services.items():
            if bool(r.get("intl")) != intl:
                continue
            total = 0.0
            for w, l, wi, h in pieces(j):
                if w > r["max_lb"]:
                    break
                billable = w
                if carrier != "USPS" or l * wi * h > 1728:
                    billable = max(w, l * wi * h / extra["dim_divisor"])
                lbs = billable if r.get("per_oz") else math.ceil(billable)
                price = (r["base"] + r["lb"] * lbs) * (1 + r.get("zone", 0) * (z - 1))
                if truthy(j.get("res")) and carrier != "USPS":
                    price += extra["residential"]
                if truthy(j.get("satdel")) and r.get("air"):
                    price += extra["saturday"]
                if truthy(j.get("addhandle")) and carrier != "USPS":
                    price += extra["additional_handling"]
                if truthy(j.get("sigadult")):
                    price += extra["signature_adult"]
                elif truthy(j.get("sigany")):
                    price += extra["signature"]
                if carrier == "USPS" and truthy(j.get("certified")):
                    price += extra["certified"]
                if carrier == "USPS" and truthy(j.get("irreg")):
                    price += extra["irregular"]
                price += math.ceil(num(j.get("insamount") or 0) / 100) * extra["insurance_per_100"]
                total += price
            else:
                out.setdefault(carrier, {})[service] = money(total)
    return out


def tracking_number(d, carrier, service, j, acct):
    d["next_serial"] = d.get("next_serial", 1) + 1
    serial = d["next_serial"]
    digits = "".join(c for c in str(acct["AC_BASE"]) if c.isdigit())
    if carrier == "USPS":
        body = "94001" + digits[-8:].zfill(8) + str(serial).zfill(8)
    elif carrier == "FEDEX":
        return "7" + digits[-4:].zfill(4) + str(serial).zfill(7)
    else:
        acct_no = j.get("ups_account") if carrier == "UPS" else ""  # Panda UPS ships on the service's own account
        shipper = "".join(c for c in str(acct_no or "PANDA1").upper() if c.isalnum())[:6].ljust(6, "0")
        body = "1Z" + shipper + (service[:2] if service[:2].isdigit() else "03") + str(serial).zfill(7)
    check = sum((ord(c) if not c.isdigit() else int(c)) * (3 if i % 2 else 1) for i, c in enumerate(body)) % 10
    return body + str((10 - check) % 10)


def zpl_text(s):
    return str(s or "").replace("^", " ").replace("~", " ").encode("ascii", "replace").decode()


def label_text(frm, to, carrier, service, tracking, packageid, weight, date):
    """ZPL for a 4x6 label: sender, recipient lines, service, package, tracking barcode."""
    out = ["^XA", "^CF0,24"]
    y = 30
    for line in (frm.get("company"), frm.get("address1"), frm.get("address2"),
                 "%s, %s %s" % (frm.get("city", ""), frm.get("state", ""), frm.get("zip", ""))):
        if zpl_text(line).strip():
            out.append("^FO40,%d^FD%s^FS" % (y, zpl_text(line)))
            y += 28
    out += ["^FO30,%d^GB740,3,3^FS" % (y + 10), "^CF0,34", "^FO40,%d^FDSHIP TO:^FS" % (y + 30)]
    y += 75
    attn = to.get("attn") if str(to.get("attn") or "").strip() not in ("", ".") else ""
    city = "%s, %s %s" % (to.get("city", ""), to.get("state", ""), to.get("zip", ""))
    for line in (attn, to.get("company"), to.get("address1"), to.get("address2"), to.get("address3"),
                 city, "" if domestic(to) else to.get("country")):
        if zpl_text(line).strip():
            out.append("^FO70,%d^FD%s^FS" % (y, zpl_text(line)))
            y += 40
    out += ["^FO30,%d^GB740,3,3^FS" % (y + 10), "^CF0,28",
            "^FO40,%d^FD%s %s^FS" % (y + 30, zpl_text(carrier), zpl_text(service)),
            "^FO40,%d^FDPACKAGE %s  WEIGHT %.2f LB  SHIP DATE %s^FS" % (y + 65, zpl_text(packageid), weight, date[:10]),
            "^BY3^FO60,%d^BCN,160,Y,N,N^FD%s^FS" % (y + 110, tracking), "^XZ"]
    return "\n".join(out) + "\n"


def package_id(j):
    if j.get("packageid"):
        return str(j["packageid"])
    parts = str(j.get("package") or "").split("_")
    return "_".join(parts[4:-2]) if len(parts) >= 7 else ""


def make_label(d, j, client):
    if not isinstance(j, dict):
        raise Refusal("A label request must be a JSON object")
    acct = identify(d, j, client)
    frm, to = addresses(j)
    if not (str(to.get("address1") or "").strip() and str(to.get("city") or "").strip()
            and (str(to.get("zip") or "").strip() or not domestic(to))):
        raise Refusal("The recipient address is incomplete: address, city and ZIP code are required")
    offered = rates(d, j)
    carrier, service = j.get("carrier") or "", j.get("service") or ""
    if service and not carrier:
        carrier = next((c for c, s in offered.items() if service in s), "")
    choices = [(float(p), c, s) for c, ss in offered.items() for s, p in ss.items()
               if (not carrier or c == carrier) and (not service or s == service)]
    if not choices:
        raise Refusal("%s %s is not offered for this package" % (carrier or "The carrier", service or "service"))
    cost, carrier, service = min(choices)
    balance = num(acct.get("balance", 0))
    if cost > balance + 1e-9:
        raise Refusal("The postage balance (%s) does not cover this label (%s); add funds" % (money(balance), money(cost)))
    tracking = tracking_number(d, carrier, service, j, acct)
    date = time.strftime("%Y-%m-%d %H:%M:%S")
    pid = package_id(j)
    label = label_text(frm, to, carrier, service, tracking, pid, sum(p[0] for p in pieces(j)), date)
    acct["balance"] = money(balance - cost)
    acct.setdefault("labels", []).append({"tracking": tracking, "date": date, "carrier": carrier, "service": service,
                                          "packageid": pid, "cost": money(cost), "to": to, "from": frm,
                                          "label": label, "voided": "false"})
    return {"success": "true", "tracking": tracking, "label": label, "cost": money(cost)}


# ---- operations: (data, argument, client address) -> result string ----------------------------

def op_login(d, arg, client):
    j = parse(arg)
    a = find_account(d, "username", j.get("username", "")) if j.get("username") else None
    if a is None or a["password"] != j.get("password"):
        return json.dumps({"success": "false", "error": {"message": "Invalid username or password"}})
    d.setdefault("sessions", {})[client] = a["username"]
    return json.dumps({"success": "true", "profile": [profile_of(a)]})


def op_getRates(d, arg, client):
    j = parse(arg)
    identify(d, j, client)
    return json.dumps(rates(d, j), ensure_ascii=False)


def op_createLabel(d, arg, client):
    return json.dumps(make_label(d, parse(arg), client))


def op_createLabels(d, arg, client):
    rows = parse(arg)
    if not isinstance(rows, list):
        raise Refusal("createLabels takes a JSON array of label requests")
    out = []
    for i, row in enumerate(rows):
        row = obj(row)
        rid = row.get("id") or package_id(row) or str(i + 1)
        try:
            r = make_label(d, row, client)
            out.append({"id": rid, "success": "true", "tracking": r["tracking"],
                        "message": "Label created, cost %s" % r["cost"]})
        except Refusal as e:
            out.append({"id": rid, "success": "false", "tracking": "", "message": str(e)})
    return json.dumps(out)


def find_label(acct, tracking):
    for lb in acct.get("labels", []):
        if lb["tracking"] == str(tracking).strip():
            return lb
    return None


def op_void(d, arg, client):
    j = parse(arg)
    acct = identify(d, j, client)
    lb = find_label(acct, j.get("tracking", ""))
    if lb is None:
        raise Refusal("Tracking number %s was not issued to this account" % j.get("tracking", ""))
    if lb["voided"] == "true":
        raise Refusal("The label %s was already voided" % lb["tracking"])
    lb["voided"], lb["voiddate"] = "true", time.strftime("%Y-%m-%d %H:%M:%S")
    acct["balance"] = money(num(acct["balance"]) + num(lb["cost"]))
    return json.dumps({"success": "true", "message": "Label %s voided; %s refunded" % (lb["tracking"], lb["cost"])})


def op_reprint(d, arg, client):
    tracking = arg.strip()
    if tracking.startswith("{"):
        tracking = str(parse(tracking).get("tracking", ""))
    for acct in d["accounts"]:
        lb = find_label(acct, tracking)
        if lb is not None:
            if lb["voided"] == "true":
                raise Refusal("The label %s was voided" % tracking)
            return json.dumps({"success": "true", "message": "Label %s" % tracking, "label": lb["label"]})
    raise Refusal("No label with tracking number %s" % tracking)


def op_shipHistory(d, arg, client):
    acct = identify(d, parse(arg), client)
    rows = [{"tracking": lb["tracking"], "date": lb["date"], "carrier": lb["carrier"], "service": lb["service"],
             "packageid": lb["packageid"], "company": lb["to"].get("company", ""),
             "attn": lb["to"].get("attn", ""), "address1": lb["to"].get("address1", ""),
             "city": lb["to"].get("city", ""), "state": lb["to"].get("state", ""), "zip": lb["to"].get("zip", ""),
             "country": lb["to"].get("country", ""), "cost": lb["cost"], "voided": lb["voided"]}
            for lb in reversed(acct.get("labels", []))]
    return json.dumps({"Table": rows})


def op_fund(d, arg, client):
    j = parse(arg)
    acct = identify(d, j, client)
    try:
        amount = num(j.get("amount", ""))
    except Refusal:
        amount = 0
    if not amount > 0:
        raise Refusal("The amount must be a number greater than zero")
    acct["balance"] = money(num(acct.get("balance", 0)) + amount)
    return json.dumps({"success": "true", "message": "%s added" % money(amount), "balance": acct["balance"]})


BOOK_COLUMNS = ["ContactID", "Company Name", "Contact Name", "Address1", "Address2", "City", "State",
                "Zip Code", "Country", "Phone", "Email"]


def op_addressBook(d, arg, client):
    acct = identify(d, parse(arg), client)
    return json.dumps({"Table": [{c: e.get(c, "") for c in BOOK_COLUMNS} for e in acct.get("addressbook", [])]})


def op_addtoaddressBook(d, arg, client):
    j = parse(arg)
    acct = identify(d, j, client)
    a = obj(j.get("to")) or j
    address2 = " ".join(s for s in (a.get("address2", ""), a.get("address3", "")) if str(s).strip())
    attn = "" if str(a.get("attn", "")).strip() == "." else a.get("attn", "")  # toaddress() sends "." for none
    entry = {"Company Name": a.get("company", ""), "Contact Name": attn,
             "Address1": a.get("address1", ""), "Address2": address2, "City": a.get("city", ""),
             "State": a.get("state", ""), "Zip Code": a.get("zip", ""), "Country": a.get("country", ""),
             "Phone": a.get("phone", ""), "Email": a.get("email", "")}
    if not (entry["Company Name"] or entry["Contact Name"]) or not entry["Address1"]:
        raise Refusal("An address book entry needs a name and an address")
    book = acct.setdefault("addressbook", [])
    for e in book:
        if all(e.get(k) == v for k, v in entry.items()):
            return None
    entry["ContactID"] = max([e["ContactID"] for e in book] + [0]) + 1
    book.append(entry)
    return None


def op_getDAPuid(d, arg, client):
    j = parse(arg)
    acct = identify(d, j, client)
    pickup = obj(j.get("pickup"))
    missing = [k for k in ("address", "city", "state", "zip") if not str(pickup.get(k) or "").strip()]
    if missing:
        return "The pickup address is incomplete: %s required" % ", ".join(missing)
    if not str(pickup.get("agreement") or "").strip():
        return "The UPS technology agreement must be accepted"
    acct["dap"] = {"date": time.strftime("%Y-%m-%d %H:%M:%S"), "pickup": pickup,
                   "email": obj(j.get("user")).get("email", ""), "test": j.get("istest", False)}
    return ""


OPS = {name[3:]: fn for name, fn in globals().items() if name.startswith("op_")}
