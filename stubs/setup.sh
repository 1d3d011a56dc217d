#!/bin/bash
# Prepares this machine for the stand-ins (run as root; idempotent): installs the packages the
# stand-ins and the program need, makes a local certificate authority and one server certificate for
# the stand-in server (servers/) naming localhost and every outside host name the program calls,
# trusts the authority (system and Mono), maps those names to 127.0.0.1 in /etc/hosts, and starts a
# local MariaDB database of orders (stands in for the user's order database) with an ODBC DSN.
set -e
HERE=$(cd "$(dirname "$0")" && pwd)
export DEBIAN_FRONTEND=noninteractive

# --- packages -------------------------------------------------------------------------------
PKGS="mono-complete xvfb xdotool imagemagick openssl ca-certificates-mono tesseract-ocr tesseract-ocr-eng
unixodbc odbc-mariadb mariadb-server gcc"
missing=""
for p in $PKGS; do
  dpkg-query -W -f='${Status}' "$p" 2>/dev/null | grep -q "install ok installed" || missing="$missing $p"
done
if [ -n "$missing" ]; then
  echo "installing:$missing"
  apt-get update
  apt-get install -y $PKGS
fi

# --- host names, certificate authority and server certificate ------------------------------
# Every outside host the program calls (shared STANDINS.md), plus any a server module declares.
NAMES="service.example dev.example updates.postage-app.example www.vendor-downloads.example
onlinetools.ups.com wwwcie.ups.com production.shippingapis.com secure.shippingapis.com
webservices.netsuite.com warehouse-tenant.example mws.amazonservices.com api.ebay.com auth.ebay.com
rates-db.example"
NAMES=$( (echo $NAMES | tr ' ' '\n'; python3 "$HERE/servers/server.py" --hosts) | grep -v '^localhost$' | grep -v '^127\.' | sort -u)

CA_DIR=/etc/stubs-ca
mkdir -p $CA_DIR
chmod 700 $CA_DIR
cd $CA_DIR
if [ ! -f ca.crt ] || [ ! -f ca.key ]; then
  openssl req -x509 -new -nodes -newkey rsa:2048 -sha256 -days 3650 -keyout ca.key -out ca.crt \
    -subj "/CN=Stand-in servers local CA" \
    -addext "basicConstraints=critical,CA:TRUE" -addext "keyUsage=critical,keyCertSign,cRLSign" 2>/dev/null
  rm -f server.crt
fi
WANT="localhost $(echo $NAMES)"
if [ ! -f server.crt ] || [ "$(cat names.txt 2>/dev/null)" != "$WANT" ] || ! openssl x509 -checkend 2592000 -noout -in server.crt >/dev/null; then
  SAN=$(for n in $WANT; do printf 'DNS:%s,' "$n"; done)
  printf 'basicConstraints=CA:FALSE\nkeyUsage=critical,digitalSignature,keyEncipherment\nextendedKeyUsage=serverAuth\nsubjectAltName=%s\n' "${SAN%,}" >server.ext
  openssl req -new -nodes -newkey rsa:2048 -keyout server.key -out server.csr -subj "/CN=localhost" 2>/dev/null
  openssl x509 -req -in server.csr -CA ca.crt -CAkey ca.key -CAcreateserial -sha256 -days 825 \
    -extfile server.ext -out server.crt 2>/dev/null
  echo "$WANT" >names.txt
  echo "server certificate made for: $WANT"
fi
if ! cmp -s ca.crt /usr/local/share/ca-certificates/stubs-ca.crt; then
  cp ca.crt /usr/local/share/ca-certificates/stubs-ca.crt
  update-ca-certificates >/dev/null 2>&1
fi
# Mono keeps its own stores: the machine store and this user's.
cert-sync --quiet /etc/ssl/certs/ca-certificates.crt
cert-sync --quiet --user /etc/ssl/certs/ca-certificates.crt

for n in $NAMES; do
  awk -v n="$n" '$1=="127.0.0.1" { for (i = 2; i <= NF; i++) if ($i == n) f = 1 } END { exit !f }' /etc/hosts \
    || echo "127.0.0.1 $n" >>/etc/hosts
done

# --- local order database (MariaDB) and its ODBC DSN ---------------------------------------
DSN=orders DB=orders DB_USER=orders DB_PASS=orders-pass
if ! mysqladmin --silent ping >/dev/null 2>&1; then
  service mariadb start >/dev/null || (mysqld_safe >/dev/null 2>&1 &)
  for _ in $(seq 1 100); do mysqladmin --silent ping >/dev/null 2>&1 && break; sleep 0.2; done
fi
mysql <<SQL
CREATE DATABASE IF NOT EXISTS $DB CHARACTER SET utf8mb4;
CREATE USER IF NOT EXISTS '$DB_USER'@'localhost' IDENTIFIED BY '$DB_PASS';
ALTER USER '$DB_USER'@'localhost' IDENTIFIED BY '$DB_PASS';
GRANT SELECT, INSERT, UPDATE, DELETE ON $DB.* TO '$DB_USER'@'localhost';
USE $DB;
DROP TABLE IF EXISTS orders;
CREATE TABLE orders (
  line INT AUTO_INCREMENT PRIMARY KEY,
  packageid VARCHAR(40) NOT NULL,
  company VARCHAR(80), address VARCHAR(80), city VARCHAR(40), state VARCHAR(20), zip VARCHAR(15),
  country VARCHAR(30), sku VARCHAR(30), description VARCHAR(80), quantity INT
);
INSERT INTO orders (packageid, company, address, city, state, zip, country, sku, description, quantity) VALUES
 ('1001', 'Northwind Traders', '12 Harbor Rd', 'Portland', 'ME', '04101', 'US', 'WID-100', 'Widget, small', 2),
 ('1001', 'Northwind Traders', '12 Harbor Rd', 'Portland', 'ME', '04101', 'US', 'WID-200', 'Widget, large', 1),
 ('1001', 'Northwind Traders', '12 Harbor Rd', 'Portland', 'ME', '04101', 'US', 'GAD-7', 'Gadget kit', 3),
 ('1002', 'Blue Ridge Supply', '400 Mill St', 'Asheville', 'NC', '28801', 'US', 'BOLT-5', 'Hex bolts, pack of 50', 10),
 ('1002', 'Blue Ridge Supply', '400 Mill St', 'Asheville', 'NC', '28801', 'US', 'NUT-5', 'Hex nuts, pack of 50', 10),
 ('O''BRIEN-1003', 'O''Brien Hardware', '77 Canal St', 'Boston', 'MA', '02114', 'US', 'HAM-1', 'Claw hammer', 1),
 ('O''BRIEN-1003', 'O''Brien Hardware', '77 Canal St', 'Boston', 'MA', '02114', 'US', 'SAW-2', 'Hand saw', 1),
 ('O''BRIEN-1003', 'O''Brien Hardware', '77 Canal St', 'Boston', 'MA', '02114', 'US', 'TAPE-25', 'Measuring tape, 25 ft', 2),
 ('1004', 'Maple Leaf Goods', '55 King St W', 'Toronto', 'ON', 'M5H 1A1', 'CA', 'WID-100', 'Widget, small', 4);
SQL

DRIVER="MariaDB Unicode"
if ! odbcinst -q -d -n "$DRIVER" >/dev/null 2>&1; then
  printf '[%s]\nDriver=libmaodbc.so\nDescription=MariaDB Connector/ODBC\n' "$DRIVER" >/tmp/stubs-odbcinst.tmpl
  odbcinst -i -d -f /tmp/stubs-odbcinst.tmpl >/dev/null
fi
printf '[%s]\nDescription=Local order database (MariaDB)\nDriver=%s\nServer=localhost\nSocket=/run/mysqld/mysqld.sock\nDatabase=%s\n' \
  "$DSN" "$DRIVER" "$DB" >/tmp/stubs-odbc.tmpl
odbcinst -u -s -l -n "$DSN" >/dev/null 2>&1 || true
odbcinst -i -s -l -f /tmp/stubs-odbc.tmpl >/dev/null
rm -f /tmp/stubs-odbc.tmpl /tmp/stubs-odbcinst.tmpl

echo "stand-in setup done: CA $CA_DIR/ca.crt; hosts mapped: $(echo $NAMES)"
echo "ODBC DSN: $DSN   user: $DB_USER   password: $DB_PASS   (database $DB, table orders)"
