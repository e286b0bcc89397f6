#!/usr/bin/env bash
# Starts or stops the local stand-in for the document service (see SolutionDocStandIn/Program.vb).
#   standin.sh start   self-signed localhost certificate (made once), trusted for Mono, server in background
#   standin.sh stop    stops the server started by "start"
# Port: $STANDIN_PORT (default 44380). Work folder: ${TMPDIR:-/tmp}/solutiondoc-standin
set -euo pipefail

here="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
project="$here/SolutionDocStandIn"
exe="$project/bin/Debug/net48/SolutionDocStandIn.exe"
port="${STANDIN_PORT:-44380}"
work="${TMPDIR:-/tmp}/solutiondoc-standin"

stop() {
    if [[ -f "$work/pid" ]]; then
        pid="$(cat "$work/pid")"
        if kill -0 "$pid" 2>/dev/null; then
            kill "$pid"
            echo "stand-in stopped (pid $pid)"
        fi
        rm -f "$work/pid"
    else
        echo "stand-in not running"
    fi
}

start() {
    mkdir -p "$work"
    if [[ -f "$work/pid" ]] && kill -0 "$(cat "$work/pid")" 2>/dev/null; then
        echo "stand-in already running (pid $(cat "$work/pid"))" >&2
        return 1
    fi
    if [[ ! -f "$exe" ]]; then
        dotnet build "$project/SolutionDocStandIn.vbproj" >"$work/build.log" 2>&1 || {
            echo "build failed, see $work/build.log" >&2; return 1; }
    fi

    # The certificate is made at the first start and kept while it is valid: Mono keeps every
    # certificate it was told to trust, and several for localhost make its chain check fail.
    if ! openssl x509 -in "$work/cert.pem" -noout -checkend 86400 >/dev/null 2>&1; then
        rm -f "$work/cert.pem" "$work/key.pem" "$work/cert.pfx"
        openssl req -x509 -newkey rsa:2048 -nodes -subj /CN=localhost \
            -addext subjectAltName=DNS:localhost -days 30 \
            -keyout "$work/key.pem" -out "$work/cert.pem" 2>/dev/null
        # Mono cannot read the AES/PBKDF2 PFX that OpenSSL 3 makes by default: use the legacy algorithms.
        openssl pkcs12 -export -in "$work/cert.pem" -inkey "$work/key.pem" -out "$work/cert.pfx" \
            -passout pass: -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1
    fi
    cert-sync --quiet --user "$work/cert.pem"

    nohup mono "$exe" "$port" "$work/cert.pfx" "$project/bin/Debug/net48/standin-data.xml" \
        >"$work/standin.log" 2>&1 &
    echo $! >"$work/pid"

    for _ in $(seq 1 60); do
        # Ready once the server itself reports listening (so a port held by another program
        # does not count) and the port accepts connections.
        if grep -q "^listening on" "$work/standin.log" && (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null; then
            echo "stand-in listening on https://localhost:$port/ (pid $(cat "$work/pid"), certificate $work/cert.pem)"
            return 0
        fi
        if ! kill -0 "$(cat "$work/pid")" 2>/dev/null; then
            break
        fi
        sleep 0.5
    done
    echo "stand-in did not start, see $work/standin.log" >&2
    stop >/dev/null
    return 1
}

case "${1:-}" in
    start) start ;;
    stop) stop ;;
    *) echo "usage: $0 start|stop" >&2; exit 2 ;;
esac
