#!/usr/bin/env bash
# Makes the test certificate for a run (a stand-in for the company's e-CNPJ A1 certificate; no real
# certificate is ever committed): a self-signed RSA key and certificate,
# subject CN "EMPRESA TESTE LTDA:11222333000181", serial 54524F0000000001, valid for 2 years.
# - installs it with its private key in Mono's CurrentUser store "My" (~/.config/.mono), where
#   X509Store("My", CurrentUser) lists it with HasPrivateKey (CertificadoDigital.ListaCertificado,
#   SelecionarCertificado by serial), replacing an earlier copy with the same subject;
# - leaves Certificado.pfx (password $CERT_SENHA, default 1234 = the PixSenhaCertificadoPfx default)
#   and cert.pem/key.pem in $CERT_DIR, and copies Certificado.pfx into each folder given (default:
#   TelreRio.exe's folder and the 004 tests' folder, under $TELRERIO_OUT when set), where the config
#   screen asks for it ("the program's folder").
# Usage: stubs/certs.sh [folder...]
set -euo pipefail
ROOT=$(cd "$(dirname "$0")/.." && pwd)
SENHA=${CERT_SENHA:-1234}
CN="EMPRESA TESTE LTDA:11222333000181"
DIR=${CERT_DIR:-${TELRERIO_RUN:-/tmp/telrerio-run}/cert}
mkdir -p "$DIR"

# Mono 6.8's store lists the certificate without its private key (HasPrivateKey False) when the key's D,
# DP, DQ or InverseQ begins with a zero byte (a few keys in a hundred): such a key is drawn again.
until openssl genrsa -out "$DIR/key.pem" 2048 2>/dev/null &&
  openssl rsa -in "$DIR/key.pem" -noout -text | awk '/^[a-zA-Z]/ { n = $1; next } { gsub(/[ :]/, ""); h[n] = h[n] $0 }
    END { for (k in h) sub(/^00/, "", h[k])
          exit !(length(h["privateExponent:"]) == 512 && length(h["exponent1:"]) == 256 && length(h["exponent2:"]) == 256 && length(h["coefficient:"]) == 256) }'
do :; done
openssl req -x509 -key "$DIR/key.pem" -sha256 -days 730 -set_serial 0x54524F0000000001 \
  -subj "/C=BR/O=ICP-Brasil/OU=Certificado de teste/CN=$CN" -out "$DIR/cert.pem" 2>/dev/null
# Mono 6.8 reads PKCS#12 with 3DES/SHA1 only (not OpenSSL 3's AES/PBKDF2 default).
openssl pkcs12 -export -in "$DIR/cert.pem" -inkey "$DIR/key.pem" -out "$DIR/Certificado.pfx" -passout "pass:$SENHA" \
  -name "EMPRESA TESTE LTDA" -certpbe PBE-SHA1-3DES -keypbe PBE-SHA1-3DES -macalg sha1

# Drop earlier test certificates (same subject) and their keys from the store, then add this one with its key.
MONO=${XDG_CONFIG_HOME:-$HOME/.config}/.mono
for f in "$MONO"/certs/My/*.cer; do
  [ -e "$f" ] && openssl x509 -inform DER -in "$f" -noout -subject -nameopt RFC2253 | grep -qF "CN=$CN," || continue
  modulo=$(perl -e 'print pack "H*", shift' "$(openssl x509 -inform DER -in "$f" -noout -modulus | cut -d= -f2)" | base64 -w0)
  grep -lF "$modulo" "$MONO"/keypairs/*.xml 2>/dev/null | while read -r k; do rm -f "$k"; done
  rm -f "$f"
done
certmgr -add -c -p "$SENHA" My "$DIR/Certificado.pfx" > /dev/null

if [ $# -eq 0 ]; then
  if [ -n "${TELRERIO_OUT:-}" ]; then set -- "$TELRERIO_OUT/bin/TelreRio/Debug" "$TELRERIO_OUT/bin/TelreRio.Tests/Debug"
  else set -- "$ROOT/004_TelreRio/src/bin/Debug" "$ROOT/004_TelreRio/tests/bin/Debug"; fi
fi
for d in "$@"; do mkdir -p "$d" && cp "$DIR/Certificado.pfx" "$d/Certificado.pfx"; done
echo "test certificate: CN=$CN serial 54524F0000000001 password $SENHA, in Mono store My and $DIR/Certificado.pfx"
