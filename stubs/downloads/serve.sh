#!/bin/sh
# Stands in for the download server https://downloads.example/testfiles/: serves the folder of this
# script over HTTPS on 127.0.0.1:443 with webfs, under a local test CA that Mono trusts. Needs root (port
# 443, the hosts file). Runs in the foreground: start it with a trailing &.
set -e
here=$(cd "$(dirname "$0")" && pwd)
pki="${XDG_CACHE_HOME:-$HOME/.cache}/gallezo-pki"
mkdir -p "$pki" && cd "$pki"
if [ ! -f keyandcert.pem ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=GalleZo test CA $(date +%s)" -keyout ca.key -out ca.crt
  openssl req -newkey rsa:2048 -nodes -subj "/CN=downloads.example" -keyout server.key -out server.csr
  echo "subjectAltName=DNS:downloads.example" > san.ext
  openssl x509 -req -in server.csr -CA ca.crt -CAkey ca.key -CAcreateserial -days 3650 -extfile san.ext -out server.crt
  cat server.key server.crt > keyandcert.pem
fi
cert-sync --quiet --user ca.crt
grep -q " downloads.example" /etc/hosts || echo "127.0.0.1 downloads.example" >> /etc/hosts
exec webfsd -F -S -C "$pki/keyandcert.pem" -p 443 -i 127.0.0.1 -r "$here"
