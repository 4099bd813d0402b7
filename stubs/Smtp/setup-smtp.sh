#!/bin/bash
# Setup for the SMTP stand-in (stubs/Smtp), which stands in for smtp.gmail.com.
# For this machine only, run as root. It:
#  - makes with openssl (once; kept if already there) a CA and a certificate for smtp.gmail.com
#    (subjectAltName DNS:smtp.gmail.com) signed by it, and the .pfx (empty password) that
#    Smtp.exe loads, in CARPETA (default /var/tmp/weldetor-smtp);
#  - puts the CA into the system CA store (update-ca-certificates) and into Mono's (cert-sync),
#    so the program's own SmtpClient validates the stand-in as it would the real server;
#  - points smtp.gmail.com at 127.0.0.1 in /etc/hosts (added once).
# Use: setup-smtp.sh [CARPETA]     then: mono Smtp.exe PUERTO BUZON CARPETA/smtp.gmail.com.pfx
set -e
CARPETA=${1:-/var/tmp/weldetor-smtp}
mkdir -p "$CARPETA"
cd "$CARPETA"

if [ ! -f smtp.gmail.com.pfx ]; then
    openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=WELDETOR SMTP stand-in CA" \
        -addext "basicConstraints=critical,CA:TRUE" -addext "keyUsage=critical,keyCertSign,cRLSign" \
        -keyout ca.key -out ca.crt
    openssl req -newkey rsa:2048 -nodes -subj "/CN=smtp.gmail.com" -keyout smtp.gmail.com.key -out smtp.gmail.com.csr
    printf '%s\n' "basicConstraints=CA:FALSE" "keyUsage=critical,digitalSignature,keyEncipherment" \
        "extendedKeyUsage=serverAuth" "subjectAltName=DNS:smtp.gmail.com" > smtp.gmail.com.ext
    openssl x509 -req -in smtp.gmail.com.csr -CA ca.crt -CAkey ca.key -CAcreateserial -days 3650 \
        -extfile smtp.gmail.com.ext -out smtp.gmail.com.crt
    # Mono reads PKCS#12 with the older algorithms only (-legacy on OpenSSL 3).
    openssl pkcs12 -export -legacy -passout pass: -inkey smtp.gmail.com.key -in smtp.gmail.com.crt \
        -certfile ca.crt -out smtp.gmail.com.pfx
fi

cp ca.crt /usr/local/share/ca-certificates/weldetor-smtp-standin.crt
update-ca-certificates
cert-sync /etc/ssl/certs/ca-certificates.crt

grep -qE '^127\.0\.0\.1[[:space:]]+smtp\.gmail\.com$' /etc/hosts || echo "127.0.0.1 smtp.gmail.com" >> /etc/hosts

echo "Certificado del stand-in: $CARPETA/smtp.gmail.com.pfx"
