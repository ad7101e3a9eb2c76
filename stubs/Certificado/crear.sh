#!/usr/bin/env bash
# Stand-in for the company's digital certificate for electronic invoicing (issued to the company's RUC by a
# certification authority; it can't be had here). Makes a self-signed RSA certificate with its key for the RUC of
# the setting ruc_empresa, as the PKCS#12 file <Certificados>/<RUC>.pfx with the password ClaveCertificado, the
# settings of the program's configuration file (argument 1, default 006's App.config) with which SPM's FirmarXML
# signs the XML of the sales. An existing file is kept.
set -eu
config="${1:-$(dirname "$0")/../../src/Mantenimientos.Win/App.config}"
valor() { grep -o "key=\"$1\" value=\"[^\"]*\"" "$config" | head -1 | sed 's/.*value="\([^"]*\)"/\1/'; }
carpeta=$(valor Certificados); clave=$(valor ClaveCertificado); ruc=$(valor ruc_empresa)
archivo="${carpeta%/}/$ruc.pfx"
[ -f "$archivo" ] && exit 0
mkdir -p "$carpeta"
tmp=$(mktemp -d)
openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=$ruc" -keyout "$tmp/llave.pem" -out "$tmp/cert.pem" 2>/dev/null
openssl pkcs12 -export -inkey "$tmp/llave.pem" -in "$tmp/cert.pem" -name firma -passout "pass:$clave" -out "$archivo" \
    -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1
rm -rf "$tmp"
echo "certificado $archivo"
