#!/usr/bin/env bash
# Test certificate for runs and tests (not a real ICP-Brasil e-CNPJ certificate): makes a self-signed RSA
# certificate with openssl whose CN carries the CNPJ as e-CNPJ certificates do, exports it as PFX and imports it
# with its private key into Mono's CurrentUser "My" store, and the certificate alone into CurrentUser "Trust", so
# that X509Store("MY", CurrentUser) finds it as valid (RM.Autorizacao.CertificadoDigital.SelecionarCertificado
# searches with validOnly True). Idempotent: an already imported certificate (same serial) is left as it is.
# Under Mono: store names are folder names, so "MY" (as the code opens it) is a link to certmgr's "My";
# X509Certificate2.Verify goes through BoringSSL, which reads trusted roots from new-certs/Trust/<hash>.0 and takes
# a self-signed certificate as its own issuer only when its key usage has keyCertSign.
# Usage: .ci/make-test-certificate.sh [output folder]   (default: ~/.config/braverio-test-certificate)
# Environment: CERT_CNPJ (default 11222333000181), CERT_PASSWORD (default 1234).
set -euo pipefail
out=${1:-$HOME/.config/braverio-test-certificate}
cnpj=${CERT_CNPJ:-11222333000181}
pw=${CERT_PASSWORD:-1234}
serial=4E46455445535445   # fixed, so the emitter's certificate field can name it
serial_mono=455453455445464E   # the same serial as certmgr -list prints it (bytes reversed)
mkdir -p "$out"
cd "$out"
if [[ ! -f teste.pfx ]]; then
  # Mono 6.8 loses a private key one of whose numbers is a byte shorter than its full length (OpenSSL's d, taken
  # modulo lcm(p-1, q-1), a few times in a hundred; dP, dQ or InverseQ now and then): the certificate then has no
  # key and nothing can be signed. So a key is made until d has the modulus's 256 bytes and dP, dQ, InverseQ 128.
  until [[ -f teste.key ]] && openssl rsa -in teste.key -noout -text 2>/dev/null |
      awk '/^[a-zA-Z]/{n=$1; next} {gsub(/[ :]/, ""); v[n]=v[n] $0} END{for (k in v) sub(/^00/, "", v[k])
        exit length(v["privateExponent:"]) != 512 || length(v["exponent1:"]) != 256 || length(v["exponent2:"]) != 256 || length(v["coefficient:"]) != 256}'; do
    openssl genrsa -out teste.key 2048 2>/dev/null
  done
  openssl req -x509 -key teste.key -sha256 -days 3650 -set_serial 0x$serial \
    -subj "/C=BR/O=ICP-Brasil/OU=Teste/CN=EMPRESA TESTE:$cnpj" \
    -addext "keyUsage=critical,digitalSignature,nonRepudiation,keyEncipherment,keyCertSign" \
    -addext "extendedKeyUsage=clientAuth,emailProtection" \
    -out teste.pem 2>/dev/null
  openssl x509 -in teste.pem -outform DER -out teste.cer
  # Mono 6.8 reads only the older PKCS#12 ciphers (3DES, SHA-1 MAC), not OpenSSL 3's AES default.
  openssl pkcs12 -export -in teste.pem -inkey teste.key -out teste.pfx -passout "pass:$pw" \
    -certpbe PBE-SHA1-3DES -keypbe PBE-SHA1-3DES -macalg sha1 -name "EMPRESA TESTE"
fi
if ! certmgr -list -c My 2>/dev/null | grep -qiE "$serial|$serial_mono"; then
  certmgr -add -c My teste.cer >/dev/null
  certmgr -importKey -c -p "$pw" My teste.pfx >/dev/null
fi
if ! certmgr -list -c Trust 2>/dev/null | grep -qiE "$serial|$serial_mono"; then
  certmgr -add -c Trust teste.cer >/dev/null
fi
mono_dir=$HOME/.config/.mono
[[ -e $mono_dir/certs/MY ]] || ln -s My "$mono_dir/certs/MY"
mkdir -p "$mono_dir/new-certs/Trust"
cp teste.pem "$mono_dir/new-certs/Trust/$(openssl x509 -hash -noout -in teste.pem).0"
echo "test certificate: serial $serial, CN=EMPRESA TESTE:$cnpj, files in $out"
