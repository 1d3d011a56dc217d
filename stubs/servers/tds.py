# Stand-in for rates-db.example, the SQL Server (database ratesaccess) that UPS registration
# (ctl_ups.zenverixForUps.exec / execrec) writes the new user to and reads it back from. It is no SQL
# Server: it speaks just enough TDS (PRELOGIN without encryption, LOGIN7, RPC sp_executesql) for
# System.Data.SqlClient, and runs only two statements:
#   exec sp_createuser @p0,...,@p11  (company, web site, account number, street, city, state, zip,
#                                     phone, email, contact, UPS user id, access license number)
#                                     stores the user in <run folder>/rates-db.json
#   exec sp_getuser @p0,@p1          (UPS user id, access license number) one row, one nvarchar
#                                     column: <DEKforUPS><UserName>..</UserName><PassCode>..</PassCode></DEKforUPS>
# Anything else, or an unknown user, answers an error token. Started by server.py on 127.0.0.1:1433.
import re
import socketserver
import struct
from xml.sax.saxutils import escape

import stub

USERS = "rates-db.json"
FIELDS = ["company", "website", "account", "street", "city", "state", "zip", "phone", "email",
          "contact", "userid", "license"]
COLLATION = bytes([0x09, 0x04, 0xD0, 0x00, 0x34])  # Latin1 / code page 1252, case-insensitive
PACKET = 4096


class SqlError(Exception):
    def __init__(self, number, message):
        super().__init__(message)
        self.number = number


def b_varchar(s):
    return bytes([len(s)]) + s.encode("utf-16-le")


def us_varchar(s):
    return struct.pack("<H", len(s)) + s.encode("utf-16-le")


def envchange(kind, new, old):
    body = bytes([kind]) + new + old
    return b"\xE3" + struct.pack("<H", len(body)) + body


def done(token, status=0, rows=0):
    return bytes([token]) + struct.pack("<HHQ", status, 0, rows)


def error(number, message):
    body = struct.pack("<iBB", number, 1, 16) + us_varchar(message) + b_varchar("rates-db") + b_varchar("") + struct.pack("<i", 1)
    return b"\xAA" + struct.pack("<H", len(body)) + body + done(0xFE, 0x02)


def one_row(value):
    data = value.encode("utf-16-le")
    meta = b"\x81" + struct.pack("<H", 1) + struct.pack("<IH", 0, 1) + b"\xE7" + struct.pack("<H", 8000) + COLLATION + b_varchar("")
    return meta + b"\xD1" + struct.pack("<H", len(data)) + data + done(0xFE, 0x10, 1)


def prelogin_reply():
    options = [(0, bytes([15, 0, 7, 208, 0, 0])), (1, b"\x02"), (2, b"\x00"), (4, b"\x00")]  # encryption: not supported
    offset, head, data = 5 * len(options) + 1, b"", b""
    for token, value in options:
        head += struct.pack(">BHH", token, offset + len(data), len(value))
        data += value
    return head + b"\xFF" + data


def login_reply():
    ack = b"\x01" + bytes([0x74, 0, 0, 4]) + b_varchar("rates-db stand-in") + bytes([15, 0, 7, 208])
    return (envchange(1, b_varchar("ratesaccess"), b_varchar("master"))
            + envchange(7, bytes([5]) + COLLATION, b"\x00")
            + envchange(2, b_varchar("us_english"), b_varchar(""))
            + b"\xAD" + struct.pack("<H", len(ack)) + ack
            + envchange(4, b_varchar(str(PACKET)), b_varchar(str(PACKET)))
            + done(0xFD))


class Reader:
    def __init__(self, data):
        self.data, self.pos = data, 0

    def take(self, n):
        if self.pos + n > len(self.data):
            raise SqlError(8009, "The incoming RPC request is incomplete.")
        part = self.data[self.pos:self.pos + n]
        self.pos += n
        return part

    def unpack(self, fmt):
        return struct.unpack(fmt, self.take(struct.calcsize(fmt)))[0]

    def text(self, chars):
        return self.take(2 * chars).decode("utf-16-le")

    def value(self):
        if self.unpack("<B") != 0xE7:  # nvarchar: AddWithValue's strings
            raise SqlError(8016, "The stand-in takes only nvarchar parameters.")
        self.take(7)  # max length, collation
        n = self.unpack("<H")
        return None if n == 0xFFFF else self.take(n).decode("utf-16-le")


def rpc_call(payload):
    """An RPC request -> (statement, {parameter name: value}) for sp_executesql."""
    r = Reader(payload)
    r.take(r.unpack("<I") - 4)  # ALL_HEADERS
    n = r.unpack("<H")
    proc = r.unpack("<H") if n == 0xFFFF else r.text(n)
    if proc not in (10, "sp_executesql"):
        raise SqlError(2812, "Could not find stored procedure '%s'." % proc)
    r.take(2)
    values = []
    while r.pos < len(r.data):
        name = r.text(r.unpack("<B"))
        r.take(1)
        values.append((name.lower(), r.value()))
    return values[0][1] if values else "", dict(values[2:])


def run(statement, params):
    m = re.match(r"\s*exec\s+(\w+)\s*(.*)$", statement or "", re.I | re.S)
    if not m:
        raise SqlError(102, "The stand-in runs only sp_createuser and sp_getuser.")
    proc = m.group(1).lower()
    args = [params.get(a.strip().lower()) for a in m.group(2).split(",") if a.strip()]
    if proc == "sp_createuser" and len(args) == len(FIELDS):
        with stub.data(USERS, []) as users:
            users.append(dict(zip(FIELDS, ["" if a is None else str(a) for a in args])))
        return done(0xFE)
    if proc == "sp_getuser" and len(args) == 2:
        for u in reversed(stub.load(USERS, [])):
            if [u["userid"], u["license"]] == [str(a) for a in args]:
                return one_row("<DEKforUPS><UserName>%s</UserName><PassCode>%s</PassCode></DEKforUPS>"
                               % (escape(u["userid"]), escape(u["license"])))
        raise SqlError(50000, "No UPS user %s with that access license is registered." % args[0])
    raise SqlError(2812, "Could not find stored procedure '%s' taking %d parameters." % (m.group(1), len(args)))


class TdsHandler(socketserver.BaseRequestHandler):
    def read(self, n):
        out = b""
        while len(out) < n:
            chunk = self.request.recv(n - len(out))
            if not chunk:
                return None
            out += chunk
        return out

    def message(self):
        kind, data = None, b""
        while True:
            head = self.read(8)
            if head is None:
                return None, None
            kind, status, length = head[0], head[1], struct.unpack(">H", head[2:4])[0]
            body = self.read(length - 8)
            if body is None:
                return None, None
            data += body
            if status & 1:
                return kind, data

    def send(self, payload):
        for i in range(0, len(payload), PACKET - 8):
            part = payload[i:i + PACKET - 8]
            last = 1 if i + PACKET - 8 >= len(payload) else 0
            self.request.sendall(struct.pack(">BBHHBB", 4, last, len(part) + 8, 51, (i // (PACKET - 8) + 1) & 255, 0) + part)

    def handle(self):
        while True:
            kind, data = self.message()
            if kind is None:
                return
            if kind == 0x12:
                self.send(prelogin_reply())
            elif kind == 0x10:
                self.send(login_reply())
            else:
                try:
                    if kind != 0x03:
                        raise SqlError(102, "The stand-in runs statements only as parameterized calls.")
                    self.send(run(*rpc_call(data)))
                except SqlError as e:
                    self.send(error(e.number, str(e)))


class TdsServer(socketserver.ThreadingTCPServer):
    allow_reuse_address = True
    daemon_threads = True
