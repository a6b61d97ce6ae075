#!/usr/bin/env bash
# Makes the test certificate that the signing job (FirmarXML) picks from the CurrentUser "My"
# store: self-signed, RSA, with the DigitalSignature key usage, added with its private key to
# Mono's store (~/.config/.mono). Does nothing when the store already holds it with its key.
set -euo pipefail
CN="Renvalio Firma de Prueba"
# Mono hands the certificate over without its key when its TLS layer refuses the key, as it does
# about one key in a hundred (a private exponent D that begins with a zero byte): ask Mono itself.
with_key() {
  csharp <<EOF | grep -qx True
using System.Security.Cryptography.X509Certificates;
var store = new X509Store("My", StoreLocation.CurrentUser);
store.Open(OpenFlags.ReadOnly);
print(store.Certificates.Cast<X509Certificate2>().Any(c => c.Subject == "CN=$CN" && c.PrivateKey != null));
EOF
}
d=$(mktemp -d)
trap 'rm -rf "$d"' EXIT
# A new key is again one in a hundred: make another while Mono hands one over without it.
for attempt in 1 2 3; do
  with_key && exit 0
  hash=$(certmgr -list -c My 2>/dev/null | grep -A5 "CN=$CN" | sed -n 's/.*Unique Hash: *//p' | head -1 || true)
  [ -z "$hash" ] || certmgr -del -c My "$hash" > /dev/null
  openssl req -x509 -newkey rsa:2048 -nodes -sha256 -days 3650 -subj "/CN=$CN" \
    -addext "keyUsage=critical,digitalSignature,nonRepudiation" -keyout "$d/key.pem" -out "$d/cert.pem" 2>/dev/null
  # Mono reads PKCS#12 only with the older SHA-1/3DES protection; certmgr adds the key with it.
  openssl pkcs12 -export -inkey "$d/key.pem" -in "$d/cert.pem" -out "$d/cert.pfx" -passout pass:renvalio \
    -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1
  certmgr -add -c -p renvalio My "$d/cert.pfx" | grep -q "1 certificate(s) added"
done
with_key
