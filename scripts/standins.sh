#!/usr/bin/env bash
# Stand-ins for the two outside servers the program calls:
#   stubs/Firmador  the local signing service, http://localhost:8113/firmardocumento/
#   stubs/ApiMH     the tax authority's API, plain HTTP on 127.0.0.1:8114, reached as
#                   https://apitest.dtes.mh.gob.sv and https://api.dtes.mh.gob.sv through
#                   /etc/hosts (127.0.0.1), a local CA trusted by the system and Mono, and socat
#                   terminating TLS on 127.0.0.1:443.
#   stubs/Navegador the browser xdg-open runs for the QR column's URL (./start sets BROWSER to it);
#                   built here, run by xdg-open, never started by this script.
# Idempotent: builds only when the sources are newer than the build, starts only what is not
# listening yet; the default run stops nothing. Needs root (/etc/hosts, CA store, port 443), dotnet and
# mono; installs socat, openssl, ca-certificates-mono and xdg-utils from Debian when missing.
# Everything it makes is under run/ (git-ignored): run/ca/ (CA and certificates),
# run/standins/ (builds, settings, keys, logs, pid files; ApiMH's record in run/standins/apimh/recibidos/).
#
#   scripts/standins.sh                      build and start what is down
#   scripts/standins.sh cert NAME DNS...     issue run/ca/NAME.{key,crt,pem} for the DNS names from
#                                            the local CA run/ca/ca.{crt,key} (made if absent; trust it
#                                            by running this script once without arguments)
#   scripts/standins.sh stop                 stop only the processes this script started (pid files)
set -euo pipefail

RAIZ=$(cd "$(dirname "$0")/.." && pwd)
CA=$RAIZ/run/ca
ST=$RAIZ/run/standins
PUERTO_FIRMADOR=8113
PUERTO_MH=8114
HOSTS_MH="apitest.dtes.mh.gob.sv api.dtes.mh.gob.sv"
# Seed values shared with the seed data (datosgenerales): NIT, clave_privada, token.
NIT=06142010901011
CLAVE_PRIVADA=clavelocal123
TOKEN=dtepro-token-local

escuchando() {
    if command -v ss >/dev/null; then
        [ -n "$(ss -ltnH "sport = :$1" 2>/dev/null)" ]
    else
        (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null
    fi
}

crear_ca() {
    mkdir -p "$CA"
    if [ ! -s "$CA/ca.crt" ] || [ ! -s "$CA/ca.key" ]; then
        # A name of its own for each CA made: Mono's store keeps one CA per subject name, so a CA
        # made anew (run/ is not kept) under an old name would not be trusted there.
        openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -sha256 -subj "/CN=DTE Pro CA local $(date +%Y%m%d%H%M%S)-$(openssl rand -hex 3)" \
            -addext "basicConstraints=critical,CA:TRUE" -addext "keyUsage=critical,keyCertSign,cRLSign" \
            -keyout "$CA/ca.key" -out "$CA/ca.crt" 2>/dev/null
        chmod 600 "$CA/ca.key"
    fi
}

# emitir_cert NAME DNS... : run/ca/NAME.key, NAME.crt (signed by the CA, SAN = the DNS names), NAME.pem (key + cert)
emitir_cert() {
    local nombre=$1; shift
    crear_ca
    local crt=$CA/$nombre.crt vigente=1 d
    if [ -s "$crt" ] && openssl verify -CAfile "$CA/ca.crt" "$crt" >/dev/null 2>&1 \
        && openssl x509 -in "$crt" -noout -checkend 86400 >/dev/null; then
        for d in "$@"; do
            openssl x509 -in "$crt" -noout -checkhost "$d" | grep -q " does match" || vigente=0
        done
    else
        vigente=0
    fi
    [ $vigente = 1 ] && return 0
    local san
    san=$(printf 'DNS:%s,' "$@"); san=${san%,}
    openssl req -newkey rsa:2048 -nodes -subj "/CN=$1" -keyout "$CA/$nombre.key" -out "$CA/$nombre.csr" 2>/dev/null
    openssl x509 -req -in "$CA/$nombre.csr" -CA "$CA/ca.crt" -CAkey "$CA/ca.key" -CAcreateserial -days 825 -sha256 \
        -extfile <(printf 'subjectAltName=%s\nextendedKeyUsage=serverAuth\nbasicConstraints=CA:FALSE\n' "$san") \
        -out "$crt" 2>/dev/null
    cat "$CA/$nombre.key" "$crt" > "$CA/$nombre.pem"
    chmod 600 "$CA/$nombre.key" "$CA/$nombre.pem"
    rm -f "$CA/$nombre.csr"
    echo "certificado $crt emitido para: $*"
}

# System store + Mono's (ca-certificates-mono's hook runs cert-sync on update-ca-certificates).
confiar_ca() {
    local destino=/usr/local/share/ca-certificates/dtepro-ca-local.crt
    if ! cmp -s "$CA/ca.crt" "$destino"; then
        cp "$CA/ca.crt" "$destino"
        update-ca-certificates >/dev/null 2>&1
        echo "CA local confiada ($destino)"
    fi
    # Mono's BTLS store files CAs by subject hash: a stale CA of the same name keeps ours out.
    local tienda=/usr/share/.mono/new-certs/Trust f huella
    huella=$(openssl x509 -in "$CA/ca.crt" -noout -fingerprint -sha256)
    for f in "$tienda/$(openssl x509 -in "$CA/ca.crt" -noout -hash)".*; do
        [ "$(openssl x509 -in "$f" -noout -fingerprint -sha256 2>/dev/null)" = "$huella" ] && return 0
    done
    # cert-sync makes the store match the list it is given (certificates not listed are removed)
    # and keeps the first of a name: so the whole system list, with ours first.
    local lista
    lista=$(mktemp)
    cat "$CA/ca.crt" /etc/ssl/certs/ca-certificates.crt > "$lista"
    rm -f "$tienda/$(openssl x509 -in "$CA/ca.crt" -noout -hash)".*
    cert-sync --quiet "$lista" >/dev/null 2>&1 || true
    rm -f "$lista"
    echo "CA local agregada al almacén de Mono"
}

mapear_hosts() {
    local h
    for h in $HOSTS_MH; do
        if [ "$(getent hosts "$h" | awk '{print $1; exit}')" != "127.0.0.1" ]; then
            echo "127.0.0.1 $h" >> /etc/hosts
            echo "/etc/hosts: $h -> 127.0.0.1"
        fi
    done
}

construir() {
    local nombre=$1 exe=$ST/bin/$1/$1.exe
    if [ ! -f "$exe" ] || [ -n "$(find "$RAIZ/stubs/$nombre" \( -name '*.vb' -o -name '*.vbproj' \) -newer "$exe" -print -quit)" ]; then
        echo "construyendo $nombre..."
        dotnet build "$RAIZ/stubs/$nombre/$nombre.vbproj" -nologo > "$ST/build-$nombre.log" 2>&1 \
            || { tail -30 "$ST/build-$nombre.log" >&2; exit 1; }
    fi
}

configurar() {
    mkdir -p "$ST/firmador" "$ST/apimh"
    [ -s "$ST/firmador/firmador.json" ] || cat > "$ST/firmador/firmador.json" <<JSON
{
  "prefijos": ["http://localhost:$PUERTO_FIRMADOR/", "http://127.0.0.1:$PUERTO_FIRMADOR/"],
  "emisores": [ { "nit": "$NIT", "passwordPri": "$CLAVE_PRIVADA" } ]
}
JSON
    # One prefix per host name the requests arrive with (HttpListener matches the Host header).
    [ -s "$ST/apimh/apimh.json" ] || cat > "$ST/apimh/apimh.json" <<JSON
{
  "prefijos": ["http://127.0.0.1:$PUERTO_MH/", "http://apitest.dtes.mh.gob.sv:$PUERTO_MH/", "http://api.dtes.mh.gob.sv:$PUERTO_MH/"],
  "token": "$TOKEN",
  "llavesFirmador": "../firmador/llaves",
  "datos": "recibidos"
}
JSON
}

# arrancar NAME PORT COMMAND... : start COMMAND detached unless PORT already listens
arrancar() {
    local nombre=$1 puerto=$2 i; shift 2
    if escuchando "$puerto"; then
        echo "$nombre: el puerto $puerto ya escucha; no se arranca"
        return 0
    fi
    setsid nohup "$@" >> "$ST/$nombre.log" 2>&1 < /dev/null &
    echo $! > "$ST/$nombre.pid"
    for i in $(seq 1 120); do
        if escuchando "$puerto"; then
            echo "$nombre arriba en el puerto $puerto (pid $(cat "$ST/$nombre.pid"), log $ST/$nombre.log)"
            return 0
        fi
        kill -0 "$(cat "$ST/$nombre.pid")" 2>/dev/null || break
        sleep 0.5
    done
    echo "$nombre no arrancó; ver $ST/$nombre.log" >&2
    tail -20 "$ST/$nombre.log" >&2
    exit 1
}

detener() {
    local archivo pid
    for archivo in "$ST"/*.pid; do
        [ -f "$archivo" ] || continue
        pid=$(cat "$archivo")
        if kill -0 "$pid" 2>/dev/null && grep -qaE 'Firmador|ApiMH|socat' "/proc/$pid/cmdline"; then
            kill "$pid" && echo "detenido $(basename "$archivo" .pid) (pid $pid)"
        fi
        rm -f "$archivo"
    done
}

case "${1:-}" in
    cert)
        shift
        [ $# -ge 2 ] || { echo "uso: $0 cert NOMBRE DNS..." >&2; exit 2; }
        emitir_cert "$@"
        exit 0 ;;
    stop)
        detener
        exit 0 ;;
esac

faltan=$(for p in socat openssl ca-certificates ca-certificates-mono xdg-utils; do
    dpkg -s "$p" 2>/dev/null | grep -q "^Status: install ok installed" || echo "$p"; done)
if [ -n "$faltan" ]; then
    apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $faltan >/dev/null
fi
mkdir -p "$ST"
construir Firmador
construir ApiMH
construir Navegador
configurar
emitir_cert apimh $HOSTS_MH
confiar_ca
mapear_hosts
arrancar firmador $PUERTO_FIRMADOR mono "$ST/bin/Firmador/Firmador.exe" "$ST/firmador/firmador.json"
arrancar apimh $PUERTO_MH mono "$ST/bin/ApiMH/ApiMH.exe" "$ST/apimh/apimh.json"
arrancar socat-mh 443 socat OPENSSL-LISTEN:443,bind=127.0.0.1,cert="$CA/apimh.crt",key="$CA/apimh.key",verify=0,fork,reuseaddr \
    TCP:127.0.0.1:$PUERTO_MH
