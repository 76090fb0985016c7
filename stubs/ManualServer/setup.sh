#!/usr/bin/env bash
# Prepares this machine for the manual server's stand-in (ManualServer.exe), as root, and may be
# run again: maps the maker's host name to 127.0.0.1 in /etc/hosts, makes a self-signed
# certificate for that name beside ManualServer.exe when there is none, and adds it to Mono's
# trusted certificates (the current user's store, which HttpWebRequest checks). Run it after
# the build.
set -eu
host=www.farmclient.example
out="$(cd "$(dirname "$0")" && pwd)/bin/Release/net48"
grep -qE "^127\.0\.0\.1[[:space:]]+$host([[:space:]]|\$)" /etc/hosts || echo "127.0.0.1 $host" >> /etc/hosts
if [ ! -f "$out/manualserver.pfx" ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=$host" \
    -addext "subjectAltName=DNS:$host" -keyout "$out/manualserver.key" -out "$out/manualserver.crt" 2>/dev/null
  # Mono reads PKCS#12 only with the older ciphers.
  openssl pkcs12 -export -legacy -passout pass: -inkey "$out/manualserver.key" -in "$out/manualserver.crt" -out "$out/manualserver.pfx"
  rm "$out/manualserver.key"
fi
# Mono's TLS trusts the PEM files of the user's store named by subject hash; a copy replaces a
# certificate made for the same name before (cert-sync would drop both).
trust="$HOME/.config/.mono/new-certs/Trust"
mkdir -p "$trust"
cp "$out/manualserver.crt" "$trust/$(openssl x509 -hash -noout -in "$out/manualserver.crt").0"
