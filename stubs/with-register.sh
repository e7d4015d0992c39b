#!/bin/bash
# Runs a command with the stand-in of the business register service up (see AriregStandIn.vb):
#   bash stubs/with-register.sh COMMAND [ARGS...]
# Without a command it keeps the stand-in up until it is stopped (Ctrl+C).
# The register is $ARIREG_DATA, else stubs/register.xml; the user and password are
# $ARIREG_USER and $ARIREG_PASSWORD, else made up here.
set -e
stubs="$(cd "$(dirname "$0")" && pwd)"
work="$(mktemp -d)"
trap 'rm -rf "$work"' EXIT

openssl req -x509 -newkey rsa:2048 -nodes -days 2 -subj /CN=localhost -addext subjectAltName=DNS:localhost \
    -keyout "$work/key.pem" -out "$work/cert.pem" 2>/dev/null
cat /etc/ssl/certs/ca-certificates.crt "$work/cert.pem" > "$work/ca-bundle.pem"
dotnet build "$stubs/AriregStandIn.vbproj" -nologo -v q -o "$work/standin" >/dev/null

port="$(python3 -c 'import socket; s = socket.socket(); s.bind(("127.0.0.1", 0)); print(s.getsockname()[1])')"
export ARIREG_URL="https://localhost:$port/"
export ARIREG_USER="${ARIREG_USER:-standin}"
export ARIREG_PASSWORD="${ARIREG_PASSWORD:-standin-$RANDOM$RANDOM}"
dotnet "$work/standin/AriregStandIn.dll" --urls "https://127.0.0.1:$port" \
    --Kestrel:Certificates:Default:Path "$work/cert.pem" --Kestrel:Certificates:Default:KeyPath "$work/key.pem" \
    --data "${ARIREG_DATA:-$stubs/register.xml}" --user "$ARIREG_USER" --password "$ARIREG_PASSWORD" \
    --pagesize 2 --Logging:LogLevel:Default Warning &
pid=$!
trap 'kill $pid 2>/dev/null; rm -rf "$work"' EXIT

for try in $(seq 1 100); do
    curl -s -o /dev/null --cacert "$work/cert.pem" "$ARIREG_URL" && break
    kill -0 $pid 2>/dev/null && [ $try -lt 100 ] || { echo "the stand-in did not answer" >&2; exit 1; }
    sleep 0.2
done
export SSL_CERT_FILE="$work/ca-bundle.pem"
echo "stand-in of the register service at $ARIREG_URL (user $ARIREG_USER, password $ARIREG_PASSWORD)" >&2
if [ $# -eq 0 ]; then
    wait $pid
else
    "$@"
fi
