#!/bin/bash
# Points ColourDock's update check at stubs/update-server on this machine (run as root):
# www.github.com (pinged first) and updates.example resolve to the loopback address, and a
# certificate made here for updates.example is kept in /etc/colourdock-update-server, where the
# server reads it, and trusted by Mono. One certificate serves every checkout on the machine.
set -euo pipefail
here=/etc/colourdock-update-server
mkdir -p "$here"
grep -q "updates.example" /etc/hosts || echo "127.0.0.1 www.github.com updates.example" >> /etc/hosts
if [ ! -f "$here/update-server.pfx" ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=updates.example" \
    -addext "subjectAltName=DNS:updates.example" -keyout "$here/update-server.key" -out "$here/update-server.pem" 2>/dev/null
  openssl pkcs12 -export -in "$here/update-server.pem" -inkey "$here/update-server.key" -out "$here/update-server.pfx" \
    -passout pass: -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1
fi
cert-sync --quiet "$here/update-server.pem"
