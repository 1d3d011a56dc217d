# Stands in for the program's update host: http://updates.postage-app.example/panda/currentversion.txt
# (the newest version's number) and https://www.vendor-downloads.example/updater.exe. Serves the files
# kept in the run folder's updates/ and downloads/ folders.
import os

import stub

HOSTS = ["updates.postage-app.example", "www.vendor-downloads.example"]
ROOTS = {"updates.postage-app.example": "updates", "www.vendor-downloads.example": "downloads"}


def handle(req):
    if req.method not in ("GET", "HEAD"):
        return None
    root = os.path.realpath(stub.run_path(ROOTS[req.host]))
    path = os.path.realpath(os.path.join(root, req.path.lstrip("/")))
    if not path.startswith(root + os.sep) or not os.path.isfile(path):
        return None
    with open(path, "rb") as f:
        body = f.read()
    kind = "text/plain" if path.endswith(".txt") else "application/octet-stream"
    return 200, {"Content-Type": kind}, body
