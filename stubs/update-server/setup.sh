#!/bin/bash
# Points ColourDock's update check at stubs/update-server on this machine (run as root):
# www.github.com (pinged first) and updates.example resolve to the loopback address, and a
# certificate made here for updates.example is written beside the server and trusted by Mono.
set -euo pipefail
here="$(cd "$(dirname "$0")" && pwd)"
grep -q "updates.example" /etc/hosts || echo "127.0.0.1 www.github.com updates.example" >> /etc/hosts
if [ ! -f "$here/update-server.pfx" ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=updates.example" \
    -addext "subjectAltName=DNS:updates.example" -keyout "$here/update-server.key" -out "$here/update-server.pem" 2>/dev/null
  openssl pkcs12 -export -in "$here/update-server.pem" -inkey "$here/update-server.key" -out "$here/update-server.pfx" \
    -passout pass: -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1
fi
cert-sync --quiet "$here/update-server.pem"
