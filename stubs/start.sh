#!/usr/bin/env bash
# Start glue: runs a command (the program, or the tests) with the stand-ins for what Windows and
# the vendor's servers supply here:
# - MONO_IOMAP=all, so that the code's backslash paths work;
# - the processor's name, which Windows keeps in its registry, in a Mono registry folder;
# - the web stand-in (WebServers/) as the HTTPS proxy, with a local CA that Mono trusts;
# - the stand-in for Disk Cleanup (Cleanmgr/), started as cleanmgr.exe from the first folder on PATH.
# Usage: bash stubs/start.sh COMMAND [ARGS...]
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
work=$(mktemp -d)
server=
trap 'if [ -n "$server" ]; then kill "$server" 2>/dev/null || true; fi; rm -rf "$work"' EXIT
export MONO_IOMAP=all

cpu=$work/registry/LocalMachine/hardware/description/system/centralprocessor/0
mkdir -p "$cpu"
name=$( (grep -m1 '^model name' /proc/cpuinfo || grep -m1 -iE '^(cpu model|hardware)' /proc/cpuinfo || true) \
    | cut -d: -f2- | sed 's/^ *//')
printf '<values><value name="ProcessorNameString" type="string">%s</value></values>\n' "$name" > "$cpu/values.xml"
export MONO_REGISTRY_PATH=$work/registry

# A local CA, made once for this checkout, and a certificate for the hosts that the code names.
certs=$here/certs
if [ ! -f "$certs/host.pfx" ]; then
    mkdir -p "$certs"
    openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=Stand-in CA $(date +%s)-$$" \
        -keyout "$certs/ca.key" -out "$certs/ca.crt" 2>/dev/null
    openssl req -newkey rsa:2048 -nodes -subj "/CN=vendor.example" \
        -keyout "$certs/host.key" -out "$certs/host.csr" 2>/dev/null
    printf 'subjectAltName=DNS:vendor.example,DNS:www.vendor.example,DNS:keys.example,DNS:licensing.example,DNS:publisher.example\n' > "$certs/host.ext"
    openssl x509 -req -days 3650 -in "$certs/host.csr" -CA "$certs/ca.crt" -CAkey "$certs/ca.key" \
        -CAcreateserial -extfile "$certs/host.ext" -out "$certs/host.crt" 2>/dev/null
    openssl pkcs12 -export -inkey "$certs/host.key" -in "$certs/host.crt" -passout pass: \
        -certpbe PBE-SHA1-3DES -keypbe PBE-SHA1-3DES -macalg sha1 -out "$certs/host.pfx"
fi
# Mono's user store is made to hold this CA alone. Each CA has a name of its own, since cert-sync
# keeps a CA of the same name from another checkout in its place.
cert-sync --quiet --user "$certs/ca.crt"

# Mono runs a managed .exe found on PATH by its bare name, which fails outside its folder: the
# cleanmgr.exe on PATH is a launcher.
dotnet build "$here/Cleanmgr" -nologo -v q -o "$work/cleanmgr" >/dev/null
mkdir "$work/bin"
printf '#!/bin/sh\nexec mono "%s/cleanmgr.exe" "$@"\n' "$work/cleanmgr" > "$work/bin/cleanmgr.exe"
chmod +x "$work/bin/cleanmgr.exe"
export PATH=$work/bin:$PATH

dotnet build "$here/WebServers" -nologo -v q -o "$work/web" >/dev/null
cp -r "$here/www" "$work/www"
mono "$work/web/WebServers.exe" "$work/port" vendor.example "$work/www" "$certs/host.pfx" > "$work/web.log" 2>&1 &
server=$!
for _ in $(seq 100); do [ -s "$work/port" ] && break; sleep 0.1; done
export https_proxy=http://127.0.0.1:$(cat "$work/port")
# The folder that the update host's files are served from, for the tests.
export STUB_WWW=$work/www

"$@"
