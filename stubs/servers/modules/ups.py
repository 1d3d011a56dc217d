# Stands in for UPS's online tools (https onlinetools.ups.com, and the test host wwwcie.ups.com): the XML
# License service (/ups.app/xml/License: the access license agreement, and an access license number for
# a request that accepts it) and the Registration SOAP service (/webservices/Registration:
# ProcessRegister for a user under an issued access license). The agreement text is the run folder's
# ups-agreement.txt; issued licenses and registered users are kept in its ups.json.
import secrets
import time
import xml.etree.ElementTree as ET
from xml.sax.saxutils import escape

import stub

HOSTS = ["onlinetools.ups.com", "wwwcie.ups.com"]
DATA = "ups.json"
XML_HEADERS = {"Content-Type": "application/xml"}
UPSS = "http://www.ups.com/XMLSchema/XOLTWS/UPSS/v1.0"
COMMON = "http://www.ups.com/XMLSchema/XOLTWS/Common/v1.0"
REG = "http://www.ups.com/XMLSchema/XOLTWS/Registration/v1.0"


def handle(req):
    if req.method != "POST":
        return None
    if req.path == "/ups.app/xml/License":
        return license_service(req)
    if req.path == "/webservices/Registration":
        return registration_service(req)
    return None


def text(el, path, ns=None):
    """Stripped text of the element at path below el ('' when missing); ns qualifies each step."""
    if el is None:
        return ""
    if ns:
        path = "/".join("{%s}%s" % (ns, p) for p in path.split("/"))
    found = el.find(path)
    return (found.text or "").strip() if found is not None else ""


def agreement():
    with open(stub.run_path("ups-agreement.txt"), encoding="utf-8") as f:
        return f.read().strip()


# ---- XML License service -------------------------------------------------------------------

def xml_reply(root, request, inner, error=None):
    """<?xml?><root><Response>(echoed TransactionReference, status)</Response>inner</root>."""
    context = text(request, "Request/TransactionReference/CustomerContext")
    version = text(request, "Request/TransactionReference/XpciVersion")
    status = ("<ResponseStatusCode>0</ResponseStatusCode><ResponseStatusDescription>Failure</ResponseStatusDescription>"
              "<Error><ErrorSeverity>Hard</ErrorSeverity><ErrorCode>%s</ErrorCode><ErrorDescription>%s</ErrorDescription></Error>"
              % (error[0], escape(error[1])) if error else
              "<ResponseStatusCode>1</ResponseStatusCode><ResponseStatusDescription>Success</ResponseStatusDescription>")
    body = ('<?xml version="1.0"?><%s><Response><TransactionReference><CustomerContext>%s</CustomerContext>'
            "<XpciVersion>%s</XpciVersion></TransactionReference>%s</Response>%s</%s>"
            % (root, escape(context), escape(version), status, "" if error else inner, root))
    return 200, XML_HEADERS, body


def license_service(req):
    try:
        doc = ET.fromstring(req.body)
    except ET.ParseError as e:
        return xml_reply("AccessLicenseResponse", None, "", ("10001", "The XML document is not well formed: %s" % e))
    if doc.tag == "AccessLicenseAgreementRequest":
        missing = missing_fields(doc, ["DeveloperLicenseNumber", "AccessLicenseProfile/CountryCode",
                                       "AccessLicenseProfile/LanguageCode"])
        if missing:
            return xml_reply("AccessLicenseAgreementResponse", doc, "", ("250002", "Missing required element: " + missing))
        return xml_reply("AccessLicenseAgreementResponse", doc,
                         "<AccessLicenseText>%s</AccessLicenseText>" % escape(agreement()))
    if doc.tag == "AccessLicenseRequest":
        return access_license(doc)
    return xml_reply("AccessLicenseResponse", doc, "", ("10002", "Unknown request %s" % doc.tag))


def missing_fields(doc, paths):
    return ", ".join(p for p in paths if not text(doc, p))


def access_license(doc):
    missing = missing_fields(doc, ["CompanyName", "Address/AddressLine1", "Address/City",
                                   "Address/StateProvinceCode", "Address/PostalCode", "Address/CountryCode",
                                   "PrimaryContact/Name", "PrimaryContact/EMailAddress",
                                   "PrimaryContact/PhoneNumber", "DeveloperLicenseNumber",
                                   "AccessLicenseProfile/AccessLicenseText"])
    if missing:
        return xml_reply("AccessLicenseResponse", doc, "", ("250002", "Missing required element: " + missing))
    if " ".join(text(doc, "AccessLicenseProfile/AccessLicenseText").split()) != " ".join(agreement().split()):
        return xml_reply("AccessLicenseResponse", doc, "",
                         ("250019", "The access license text does not match the current agreement"))
    number = secrets.token_hex(8).upper()
    with stub.data(DATA, {}) as d:
        d.setdefault("licenses", {})[number] = {
            "company": text(doc, "CompanyName"), "shipper": text(doc, "ShipperNumber"),
            "contact": text(doc, "PrimaryContact/Name"), "email": text(doc, "PrimaryContact/EMailAddress"),
            "developer": text(doc, "DeveloperLicenseNumber"), "date": time.strftime("%Y-%m-%d %H:%M:%S")}
    return xml_reply("AccessLicenseResponse", doc, "<AccessLicenseNumber>%s</AccessLicenseNumber>" % number)


# ---- Registration SOAP service -------------------------------------------------------------

def register_reply(code, description):
    body = ('<?xml version="1.0" encoding="utf-8"?><soapenv:Envelope xmlns:soapenv="%s"><soapenv:Header/>'
            '<soapenv:Body><reg:RegisterResponse xmlns:reg="%s"><common:Response xmlns:common="%s">'
            "<common:ResponseStatus><common:Code>%s</common:Code><common:Description>%s</common:Description>"
            "</common:ResponseStatus></common:Response></reg:RegisterResponse></soapenv:Body></soapenv:Envelope>"
            % (stub.SOAP_ENV, REG, COMMON, code, escape(description)))
    return 200, stub.SOAP_HEADERS, body


def registration_service(req):
    try:
        env = ET.fromstring(req.body)
    except ET.ParseError as e:
        return stub.soap_fault("Unreadable SOAP request: %s" % e)
    body = env.find("{%s}Body" % stub.SOAP_ENV)
    rq = body[0] if body is not None and len(body) else None
    if rq is None or rq.tag != "{%s}RegisterRequest" % REG:
        return stub.soap_fault("The operation is not supported: %s" % (rq.tag if rq is not None else "no body"))
    security = env.find("{%s}Header/{%s}UPSSecurity" % (stub.SOAP_ENV, UPSS))
    if not (text(security, "UsernameToken/Username", UPSS) and text(security, "UsernameToken/Password", UPSS)):
        return register_reply("0", "Missing or invalid UPSSecurity user name or password")
    license_number = text(security, "ServiceAccessToken/AccessLicenseNumber", UPSS)
    fields = ["Username", "Password", "CompanyName", "CustomerName", "PhoneNumber", "EmailAddress",
              "Address/City", "Address/StateProvinceCode", "Address/PostalCode", "Address/CountryCode",
              "ShipperAccount/AccountName", "ShipperAccount/AccountNumber", "ShipperAccount/PostalCode",
              "ShipperAccount/CountryCode"]
    if rq.find("{%s}ShipperAccount/{%s}InvoiceInfo" % (REG, REG)) is not None:
        fields += ["ShipperAccount/InvoiceInfo/" + f for f in
                   ("InvoiceNumber", "InvoiceDate", "CurrencyCode", "InvoiceAmount", "ControlID")]
    missing = [f for f in fields if not text(rq, f, REG)]
    if not any((a.text or "").strip() for a in rq.findall("{%s}Address/{%s}AddressLine" % (REG, REG))):
        missing.append("Address/AddressLine")
    if missing:
        return register_reply("0", "Missing required element: " + ", ".join(missing))
    user = text(rq, "Username", REG)
    with stub.data(DATA, {}) as d:
        if license_number not in d.get("licenses", {}):
            return register_reply("0", "Invalid Access License number")
        users = d.setdefault("users", {})
        if user.lower() in users:
            return register_reply("0", "The user name %s is already in use" % user)
        users[user.lower()] = {
            "username": user, "company": text(rq, "CompanyName", REG), "contact": text(rq, "CustomerName", REG),
            "email": text(rq, "EmailAddress", REG), "account": text(rq, "ShipperAccount/AccountNumber", REG),
            "license": license_number, "date": time.strftime("%Y-%m-%d %H:%M:%S")}
    return register_reply("1", "Success")
