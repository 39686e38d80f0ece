#!/usr/bin/env bash
# Sets this machine up for the GsisRegistry stand-in (stands in for www1.gsis.gr's SOAP service); run as
# root, once: makes a self-signed certificate for www1.gsis.gr, gives it to Mono's HttpListener for
# port 443 (httpcfg), trusts it system-wide (update-ca-certificates, whose hook runs Mono's cert-sync)
# and points www1.gsis.gr at 127.0.0.1.
set -euo pipefail
if [ ! -f "${XDG_CONFIG_HOME:-$HOME/.config}/.mono/httplistener/443.cer" ]; then
  tmp=$(mktemp -d)
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=www1.gsis.gr \
    -addext subjectAltName=DNS:www1.gsis.gr -keyout "$tmp/key.pem" -out "$tmp/cert.pem" 2>/dev/null
  openssl x509 -in "$tmp/cert.pem" -outform DER -out "$tmp/cert.cer"
  openssl rsa -in "$tmp/key.pem" -outform PVK -pvk-none -out "$tmp/key.pvk" 2>/dev/null
  httpcfg -add -port 443 -cert "$tmp/cert.cer" -pvk "$tmp/key.pvk"
  cp "$tmp/cert.pem" /usr/local/share/ca-certificates/www1.gsis.gr-standin.crt
  update-ca-certificates
  rm -r "$tmp"
fi
grep -q '[[:space:]]www1\.gsis\.gr' /etc/hosts || echo '127.0.0.1 www1.gsis.gr' >> /etc/hosts
