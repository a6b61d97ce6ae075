#!/usr/bin/env bash
# Makes the test certificate that the signing job (FirmarXML) picks from the CurrentUser "My"
# store: self-signed, RSA, with the DigitalSignature key usage, added with its private key to
# Mono's store (~/.config/.mono). Does nothing when the store already holds it with its key.
set -euo pipefail
CN="Renvalio Firma de Prueba"
hash=$(certmgr -list -c My 2>/dev/null | grep -A5 "CN=$CN" | sed -n 's/.*Unique Hash: *//p' | head -1 || true)
if [ -n "$hash" ]; then
  # Mono keeps a certificate's key in keypairs/ under the GUID of the MD5 of its hash.
  m=$(printf %s "$hash" | md5sum | cut -c1-32)
  [ -f ~/.config/.mono/keypairs/"[1][${m:6:2}${m:4:2}${m:2:2}${m:0:2}-${m:10:2}${m:8:2}-${m:14:2}${m:12:2}-${m:16:4}-${m:20:12}][-1].xml" ] && exit 0
  certmgr -del -c My "$hash" > /dev/null
fi
d=$(mktemp -d)
trap 'rm -rf "$d"' EXIT
openssl req -x509 -newkey rsa:2048 -nodes -sha256 -days 3650 -subj "/CN=$CN" \
  -addext "keyUsage=critical,digitalSignature,nonRepudiation" -keyout "$d/key.pem" -out "$d/cert.pem" 2>/dev/null
# Mono reads PKCS#12 only with the older SHA-1/3DES protection; certmgr adds the key with it.
openssl pkcs12 -export -inkey "$d/key.pem" -in "$d/cert.pem" -out "$d/cert.pfx" -passout pass:renvalio \
  -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1
certmgr -add -c -p renvalio My "$d/cert.pfx" | grep -q "1 certificate(s) added"
