# Stands in for eBay's OAuth sign-in: https://auth.ebay.com/oauth2/authorize (the sign-in page for an
# application's client_id and RuName; posting a seller's user id and password sends the browser to
# the RuName's accept page with a code), the accept page itself (it shows the code, as the
# application's own accept page does), and https://api.ebay.com/identity/v1/oauth2/token
# (grant_type=authorization_code with Basic client_id:client_secret; a code is good once and for
# five minutes). Applications, sellers, codes and the tokens issued live in the run folder's ebay.json.
import base64
import html
import json
import secrets
import time
import urllib.parse

import stub

HOSTS = ["auth.ebay.com", "api.ebay.com"]
DATA = "ebay.json"


def reply(status, obj):
    return status, {"Content-Type": "application/json"}, json.dumps(obj)


def handle(req):
    if req.host == "api.ebay.com":
        if req.method == "POST" and req.path == "/identity/v1/oauth2/token":
            return token(req)
        return None
    if req.path == "/oauth2/authorize":
        return authorize(req)
    if req.method == "GET" and req.path == "/ws/accept.php":
        return 200, {"Content-Type": "text/html; charset=utf-8"}, \
            "<html><head><title>Signed in</title></head><body>%s</body></html>" % html.escape(req.query.get("code", ""))
    return None


def page(status, text):
    return status, {"Content-Type": "text/html; charset=utf-8"}, "<html><body>%s</body></html>" % text


def authorize(req):
    q = dict(req.query)
    if req.method == "POST":
        q.update(urllib.parse.parse_qsl(req.text(), keep_blank_values=True))
    with stub.data(DATA) as d:
        app = d["apps"].get(q.get("client_id", ""))
        if app is None or app["runame"] != q.get("redirect_uri") or q.get("response_type") != "code":
            return page(400, "<h1>invalid_request</h1><p>The client_id, redirect_uri or response_type is not valid.</p>")
        fields = "".join('<input type="hidden" name="%s" value="%s">' % (k, html.escape(q[k]))
                         for k in ("client_id", "redirect_uri", "response_type", "scope") if k in q)
        form = '<form method="post" action="/oauth2/authorize">%s<p>User ID <input name="userid"></p>' \
               '<p>Password <input name="pass" type="password"></p><p><input type="submit" value="Agree and sign in">' \
               '</p></form>' % fields
        if req.method != "POST":
            return page(200, "<h1>Sign in to grant access</h1>" + form)
        if d["sellers"].get(q.get("userid")) != q.get("pass"):
            return page(200, "<h1>Sign in to grant access</h1><p>Oops, that's not a match.</p>" + form)
        code = "v^1.1#i^1#p^3#r^1#I^3#f^0#t^" + base64.b64encode(secrets.token_bytes(24)).decode()
        d.setdefault("codes", {})[code] = {"client_id": q["client_id"], "runame": app["runame"],
                                           "seller": q["userid"], "expires": time.time() + 299}
    location = "%s?code=%s&expires_in=299" % (app["accept_url"], urllib.parse.quote(code, safe=""))
    return 302, {"Location": location, "Content-Type": "text/html"}, ""


def token(req):
    auth = req.headers.get("Authorization") or ""
    client, _, secret = base64.b64decode(auth[6:]).decode().partition(":") if auth.startswith("Basic ") else ("", "", "")
    form = dict(urllib.parse.parse_qsl(req.text(), keep_blank_values=True))
    with stub.data(DATA) as d:
        app = d["apps"].get(client)
        if app is None or app["secret"] != secret:
            return reply(401, {"error": "invalid_client", "error_description": "client authentication failed"})
        if form.get("grant_type") != "authorization_code":
            return reply(400, {"error": "unsupported_grant_type", "error_description": "grant type in request is not supported by the authorization server"})
        grant = d.setdefault("codes", {}).pop(form.get("code", ""), None)
        if grant is None or grant["client_id"] != client or grant["expires"] < time.time() \
                or form.get("redirect_uri") != grant["runame"]:
            return reply(400, {"error": "invalid_grant", "error_description": "the provided authorization grant code is invalid or was issued to another client"})
        issued = {"access_token": "v^1.1#i^1#f^0#p^3#I^3#r^0#t^" + base64.b64encode(secrets.token_bytes(48)).decode(),
                  "expires_in": 7200,
                  "refresh_token": "v^1.1#i^1#r^1#f^0#p^3#I^3#t^" + base64.b64encode(secrets.token_bytes(48)).decode(),
                  "refresh_token_expires_in": 47304000, "token_type": "User Access Token"}
        d.setdefault("tokens", []).append(dict(issued, seller=grant["seller"], client_id=client))
    return reply(200, issued)
