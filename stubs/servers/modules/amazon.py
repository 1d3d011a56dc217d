# Stands in for Amazon Marketplace Web Service at https://mws.amazonservices.com: the Orders API
# (POST /Orders/2013-09-01: ListOrders with CreatedAfter and OrderStatus.Status.N, pages of
# "page_size" orders continued by ListOrdersByNextToken, and ListOrderItems) and the Feeds API
# (POST / SubmitFeed of a _POST_ORDER_FULFILLMENT_DATA_ feed, whose Content-MD5 is checked; each
# fulfilment is recorded on its order, which becomes Shipped). Every request is checked as MWS
# does: developer access key, signature version 2 (HmacSHA256 under the developer's secret), seller
# id and MWS auth token. Developers, sellers, orders (purchased age_hours before the request) and the
# feeds received live in the run folder's amazon.json.
import base64
import hashlib
import hmac
import json
import urllib.parse
import uuid
import xml.etree.ElementTree as ET
from datetime import datetime, timedelta, timezone
from xml.sax.saxutils import escape

import stub

HOSTS = ["mws.amazonservices.com"]
DATA = "amazon.json"
ORDERS_NS = "https://mws.amazonservices.com/Orders/2013-09-01"
FEEDS_NS = "http://mws.amazonaws.com/doc/2009-01-01/"
UTC = "%Y-%m-%dT%H:%M:%SZ"


class MwsError(Exception):
    def __init__(self, status, code, message):
        Exception.__init__(self, message)
        self.status, self.code = status, code


def xml(ns, name, inner):
    return 200, {"Content-Type": "text/xml"}, '<?xml version="1.0"?>\n<%sResponse xmlns="%s">%s<ResponseMetadata>' \
        '<RequestId>%s</RequestId></ResponseMetadata></%sResponse>' % (name, ns, inner, uuid.uuid4(), name)


def handle(req):
    if req.method != "POST" or req.path not in ("/Orders/2013-09-01", "/"):
        return None
    ns = ORDERS_NS if req.path != "/" else FEEDS_NS
    params = dict(req.query)
    if req.path != "/":
        params.update(urllib.parse.parse_qsl(req.text(), keep_blank_values=True))
    try:
        with stub.data(DATA) as d:
            seller = check(d, req, params)
            action = params.get("Action")
            if req.path == "/" and action == "SubmitFeed":
                return submit_feed(d, seller, req, params)
            if action in ("ListOrders", "ListOrdersByNextToken"):
                return list_orders(d, seller, params)
            if action == "ListOrderItems":
                return list_items(d, seller, params)
            raise MwsError(400, "InvalidParameterValue", "Invalid Action: %s" % action)
    except MwsError as e:
        return e.status, {"Content-Type": "text/xml"}, '<?xml version="1.0"?>\n<ErrorResponse xmlns="%s"><Error>' \
            '<Type>Sender</Type><Code>%s</Code><Message>%s</Message></Error><RequestID>%s</RequestID></ErrorResponse>' \
            % (ns, e.code, escape(str(e)), uuid.uuid4())


def check(d, req, params):
    secret = d["developers"].get(params.get("AWSAccessKeyId", ""))
    if secret is None:
        raise MwsError(401, "InvalidAccessKeyId", "The AWS Access Key Id you provided does not exist in our records.")
    signed = {k: v for k, v in params.items() if k != "Signature"}
    enc = lambda s: urllib.parse.quote(s, safe="-_.~")
    query = "&".join("%s=%s" % (enc(k), enc(v)) for k, v in sorted(signed.items()))
    text = "\n".join(("POST", (req.headers.get("Host") or "").split(":")[0].lower(), req.path, query))
    wanted = base64.b64encode(hmac.new(secret.encode(), text.encode(), hashlib.sha256).digest()).decode()
    if not hmac.compare_digest(wanted, params.get("Signature", "")):
        raise MwsError(403, "SignatureDoesNotMatch", "The request signature we calculated does not match the signature "
                       "you provided. Check your AWS Secret Access Key and signing method. Consult the service "
                       "documentation for details.")
    seller_id = params.get("SellerId") or params.get("Merchant") or ""
    seller = d["sellers"].get(seller_id)
    if seller is None:
        raise MwsError(400, "InvalidParameterValue", "Invalid seller id: %s" % seller_id)
    if seller["token"] != params.get("MWSAuthToken"):
        raise MwsError(401, "AccessDenied", "Access denied")
    return seller


def purchased(o):
    return datetime.now(timezone.utc) - timedelta(hours=o["age_hours"])


def list_orders(d, seller, params):
    if params["Action"] == "ListOrdersByNextToken":
        try:
            query = json.loads(base64.b64decode(params.get("NextToken", "")))
        except ValueError:
            raise MwsError(400, "InvalidParameterValue", "Invalid NextToken")
    else:
        if not params.get("CreatedAfter"):
            raise MwsError(400, "MissingParameter", "Either CreatedAfter or LastUpdatedAfter must be specified")
        statuses = [v.lower() for k, v in params.items() if k.startswith("OrderStatus.Status.")]
        query = {"after": params["CreatedAfter"], "statuses": statuses, "offset": 0}
    after = datetime.fromisoformat(query["after"].replace("Z", "+00:00"))
    found = [o for o in seller["orders"] if purchased(o) > after
             and (not query["statuses"] or o["OrderStatus"].lower() in query["statuses"])]
    page = found[query["offset"]:query["offset"] + d["page_size"]]
    inner = ""
    if query["offset"] + d["page_size"] < len(found):
        token = dict(query, offset=query["offset"] + d["page_size"])
        inner += "<NextToken>%s</NextToken>" % base64.b64encode(json.dumps(token).encode()).decode()
    inner += "<CreatedBefore>%s</CreatedBefore><Orders>" % (datetime.now(timezone.utc) - timedelta(minutes=2)).strftime(UTC)
    for o in page:
        inner += "<Order><AmazonOrderId>%s</AmazonOrderId><PurchaseDate>%s</PurchaseDate><OrderStatus>%s</OrderStatus>" \
            % (o["AmazonOrderId"], purchased(o).strftime(UTC), o["OrderStatus"])
        inner += "<ShippingAddress>%s</ShippingAddress>" % "".join(
            "<%s>%s</%s>" % (k, escape(v), k) for k, v in o["ShippingAddress"].items())
        inner += "<OrderTotal><CurrencyCode>USD</CurrencyCode><Amount>%s</Amount></OrderTotal>" % o["Total"]
        unshipped = sum(i["QuantityOrdered"] - i.get("QuantityShipped", 0) for i in o["Items"])
        inner += "<NumberOfItemsUnshipped>%d</NumberOfItemsUnshipped><BuyerEmail>%s</BuyerEmail></Order>" \
            % (unshipped, escape(o["BuyerEmail"]))
    name = params["Action"]
    return xml(ORDERS_NS, name, "<%sResult>%s</Orders></%sResult>" % (name, inner, name))


def list_items(d, seller, params):
    o = next((o for o in seller["orders"] if o["AmazonOrderId"] == params.get("AmazonOrderId")), None)
    if o is None:
        raise MwsError(400, "InvalidParameterValue", "Invalid AmazonOrderId: %s" % params.get("AmazonOrderId"))
    items = "".join("<OrderItem><ASIN>%s</ASIN><SellerSKU>%s</SellerSKU><OrderItemId>%s</OrderItemId><Title>%s</Title>"
                    "<QuantityOrdered>%d</QuantityOrdered><QuantityShipped>%d</QuantityShipped><ItemPrice>"
                    "<CurrencyCode>USD</CurrencyCode><Amount>%s</Amount></ItemPrice></OrderItem>"
                    % (i["ASIN"], escape(i["SellerSKU"]), i["OrderItemId"], escape(i["Title"]), i["QuantityOrdered"],
                       i.get("QuantityShipped", 0), i["Price"]) for i in o["Items"])
    return xml(ORDERS_NS, "ListOrderItems", "<ListOrderItemsResult><AmazonOrderId>%s</AmazonOrderId><OrderItems>%s"
               "</OrderItems></ListOrderItemsResult>" % (o["AmazonOrderId"], items))


def submit_feed(d, seller, req, params):
    if params.get("FeedType") != "_POST_ORDER_FULFILLMENT_DATA_":
        raise MwsError(400, "InvalidParameterValue", "Invalid FeedType: %s" % params.get("FeedType"))
    if base64.b64encode(hashlib.md5(req.body).digest()).decode() != req.headers.get("Content-MD5"):
        raise MwsError(400, "ContentMD5DoesNotMatch", "the Content-MD5 HTTP header you passed for your feed did not "
                       "match the Content-MD5 we calculated for your feed")
    try:
        feed = ET.fromstring(req.body)
    except ET.ParseError as e:
        raise MwsError(400, "InvalidParameterValue", "Feed is not well-formed XML: %s" % e)
    d["next_feed"] = d.get("next_feed", 50001) + 1
    for f in feed.iter("OrderFulfillment"):
        o = next((o for o in seller["orders"] if o["AmazonOrderId"] == f.findtext("AmazonOrderID")), None)
        if o is None:
            continue
        lines = [(i.findtext("AmazonOrderItemCode"), int(i.findtext("Quantity") or 0)) for i in f.iter("Item")]
        for item in o["Items"]:
            shipped = sum(q for code, q in lines if code == item["OrderItemId"]) if lines else item["QuantityOrdered"]
            item["QuantityShipped"] = min(item["QuantityOrdered"], item.get("QuantityShipped", 0) + shipped)
        data = f.find("FulfillmentData")
        o.setdefault("Fulfillments", []).append({
            "FeedSubmissionId": str(d["next_feed"]), "FulfillmentDate": f.findtext("FulfillmentDate"),
            "CarrierName": data.findtext("CarrierName") or data.findtext("CarrierCode"),
            "ShippingMethod": data.findtext("ShippingMethod"), "ShipperTrackingNumber": data.findtext("ShipperTrackingNumber"),
            "Items": lines})
        done = all(i.get("QuantityShipped", 0) >= i["QuantityOrdered"] for i in o["Items"])
        o["OrderStatus"] = "Shipped" if done else "PartiallyShipped"
    info = "<FeedSubmissionId>%d</FeedSubmissionId><FeedType>_POST_ORDER_FULFILLMENT_DATA_</FeedType><SubmittedDate>" \
           "%s</SubmittedDate><FeedProcessingStatus>_SUBMITTED_</FeedProcessingStatus>" \
           % (d["next_feed"], datetime.now(timezone.utc).strftime(UTC))
    return xml(FEEDS_NS, "SubmitFeed", "<SubmitFeedResult><FeedSubmissionInfo>%s</FeedSubmissionInfo></SubmitFeedResult>" % info)
