#!/usr/bin/env bash
# Makes the stand-in's self-signed certificate for localhost and 127.0.0.1 (once), and a bundle of
# the system's CAs plus that certificate, for SSL_CERT_FILE. Part of the Altinn stand-in.
set -e
dir="$(cd "$(dirname "$0")" && pwd)/cert"
mkdir -p "$dir"
if [ ! -f "$dir/localhost.pem" ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 825 -subj /CN=localhost \
    -addext subjectAltName=DNS:localhost,IP:127.0.0.1 \
    -keyout "$dir/localhost.key" -out "$dir/localhost.pem" 2>/dev/null
fi
cat /etc/ssl/certs/ca-certificates.crt "$dir/localhost.pem" > "$dir/bundle.pem"
