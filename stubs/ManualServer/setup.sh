#!/usr/bin/env bash
# Prepares this machine for the manual server's stand-in (ManualServer.exe), as root, and may be
# run again: maps the maker's host name to 127.0.0.1 in /etc/hosts, makes one self-signed
# certificate for that name for this user when there is none (every checkout's ManualServer.exe
# gets a copy beside it), and adds it to Mono's trusted certificates (the current user's store,
# which HttpWebRequest checks). Run it after the build.
set -eu
host=www.farmclient.example
out="$(cd "$(dirname "$0")" && pwd)/bin/Release/net48"
store="$HOME/.config/genepro-manualserver"
grep -qE "^127\.0\.0\.1[[:space:]]+$host([[:space:]]|\$)" /etc/hosts || echo "127.0.0.1 $host" >> /etc/hosts
if [ ! -f "$store/manualserver.pfx" ]; then
  mkdir -p "$store"
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=$host" \
    -addext "subjectAltName=DNS:$host" -keyout "$store/manualserver.key" -out "$store/manualserver.crt" 2>/dev/null
  # Mono reads PKCS#12 only with the older ciphers.
  openssl pkcs12 -export -legacy -passout pass: -inkey "$store/manualserver.key" -in "$store/manualserver.crt" -out "$store/manualserver.pfx"
  rm "$store/manualserver.key"
fi
cp "$store/manualserver.pfx" "$store/manualserver.crt" "$out/"
# Mono's TLS trusts the PEM files of the user's store named by subject hash.
trust="$HOME/.config/.mono/new-certs/Trust"
mkdir -p "$trust"
cp "$store/manualserver.crt" "$trust/$(openssl x509 -hash -noout -in "$store/manualserver.crt").0"
