# Stands in for a Volusion store's API at the site address the user types
# (https://localhost/net/WebService.aspx): GET with Login, EncryptedPassword, API_Name
# (Generic\Orders or Generic\Customers), SELECT_Columns and WHERE_Column/WHERE_Value, answering
# <xmldata> with one element per row (an order's lines as repeated <OrderDetails>). A wrong login is
# refused with 403. Logins, orders (placed age_hours before the request) and customers live in the
# run folder's volusion.json.
from datetime import datetime, timedelta
from xml.sax.saxutils import escape

import stub

LOCALHOST_PREFIXES = ["/net/WebService.aspx"]
DATA = "volusion.json"
ORDER_FIELDS = ["OrderID", "OrderDate", "OrderStatus", "CustomerID", "ShipFirstName", "ShipLastName",
                "ShipCompanyName", "ShipAddress1", "ShipAddress2", "ShipAddress3", "ShipCity", "ShipState",
                "ShipPostalCode", "ShipCountry", "ShipPhoneNumber", "PaymentAmount"]
COLUMNS = {"o.orderstatus": "OrderStatus", "o.orderid": "OrderID", "orderid": "OrderID",
           "customerid": "CustomerID", "c.customerid": "CustomerID"}


def xml(status, inner):
    return status, {"Content-Type": "text/xml; charset=utf-8"}, '<?xml version="1.0" encoding="utf-8" ?>\r\n<xmldata>%s</xmldata>' % inner


def handle(req):
    if req.method != "GET":
        return None
    q = req.query
    d = stub.load(DATA)
    if not any(a["login"] == q.get("Login") and a["password"] == q.get("EncryptedPassword") for a in d["accounts"]):
        return xml(403, "<Error>Access denied: the Login or EncryptedPassword is not valid.</Error>")
    api = q.get("API_Name", "").replace("/", "\\").lower()
    column = COLUMNS.get(q.get("WHERE_Column", "").lower())
    value = q.get("WHERE_Value")
    if q.get("WHERE_Column") and column is None:
        return xml(400, "<Error>Invalid WHERE_Column: %s</Error>" % escape(q["WHERE_Column"]))
    keep = lambda row: column is None or str(row.get(column, "")).lower() == str(value).lower()
    if api == "generic\\orders":
        return xml(200, "".join(order_xml(o) for o in d["orders"] if keep(o)))
    if api == "generic\\customers":
        return xml(200, "".join("<Customers>%s</Customers>" % fields(c, list(c)) for c in d["customers"] if keep(c)))
    return xml(400, "<Error>Invalid API_Name</Error>")


def fields(row, names):
    return "".join("<%s>%s</%s>" % (n, escape(str(row[n])), n) for n in names if row.get(n) is not None)


def order_xml(o):
    row = dict(o, OrderDate=(datetime.now() - timedelta(hours=o["age_hours"])).strftime("%m/%d/%Y %I:%M:%S %p"))
    details = "".join("<OrderDetails>%s</OrderDetails>" % fields(li, list(li)) for li in o["OrderDetails"])
    return "<Orders>%s%s</Orders>" % (fields(row, ORDER_FIELDS), details)
