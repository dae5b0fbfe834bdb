#!/bin/bash
# Stand-in for the update server (updates.example) and the speed-test server (speedtest.example):
# makes a local CA and a server certificate for both names and trusts the CA for Mono, maps the
# names to this machine in /etc/hosts, fills the served folder stubs/www, and starts
# StandInServer on https port 443 in the background. Run as root; run again to restart it.
set -e
here=$(cd "$(dirname "$0")" && pwd)
mkdir -p "$here/ssl" "$here/www/versions" "$here/www/files"
cd "$here/ssl"
# A CA of its own each time it is made, so that its name does not clash with one trusted before.
[ -f ca.crt ] || openssl req -x509 -newkey rsa:2048 -nodes -keyout ca.key -out ca.crt -days 3650 -subj "/CN=TaltaNix stand-in CA $(date +%s%N)" 2>/dev/null
# Mono's https listener drops every connection when a private part of the key is a byte short (its
# top byte zero: the private exponent, 256 bytes, or dp, dq, qinv, 128): make the key again until none is.
until [ -f server.key ] && openssl rsa -in server.key -traditional -outform DER 2>/dev/null | openssl asn1parse -inform DER |
        awk '/INTEGER/ { n++; sub(/.*l= */, ""); if ((n == 4 && $1 < 256) || (n > 4 && $1 < 128)) short = 1 } END { exit short }'; do
    openssl req -newkey rsa:2048 -nodes -keyout server.key -out server.csr -subj "/CN=updates.example" 2>/dev/null
    rm -f server.crt
done
if [ ! -f server.crt ]; then
    echo "subjectAltName=DNS:updates.example,DNS:speedtest.example" > san.ext
    openssl x509 -req -in server.csr -CA ca.crt -CAkey ca.key -CAcreateserial -out server.crt -days 3650 -extfile san.ext 2>/dev/null
fi
cert-sync --quiet --user ca.crt
mkdir -p ~/.config/.mono/httplistener
openssl x509 -in server.crt -outform DER -out ~/.config/.mono/httplistener/443.cer
openssl rsa -in server.key -outform PVK -pvk-none -out ~/.config/.mono/httplistener/443.pvk 2>/dev/null
grep -q " updates.example" /etc/hosts || echo "127.0.0.1 updates.example speedtest.example" >> /etc/hosts

# Online versions: TaltaNix's own assembly version (the SDK's default), and the same for Playtroy
# and Korot. The program compares them exactly, so no newline follows.
cd "$here/www"
printf '1.0.0.0' > versions/ku.txt
printf '1.0.0.0' > versions/pt.txt
printf '1.0.0.0' > versions/k.txt
[ -f files/1mb.bin ] || head -c 1048576 /dev/urandom > files/1mb.bin
[ -f files/10mb.bin ] || head -c 10485760 /dev/urandom > files/10mb.bin

dotnet build "$here/StandInServer/StandInServer.vbproj" -nologo -v q -o "$here/StandInServer/bin/out" > /dev/null
pkill -f StandInServer.exe && sleep 1 || true
nohup mono "$here/StandInServer/bin/out/StandInServer.exe" "$here/www" > "$here/server.log" 2>&1 &
for i in $(seq 30); do
    (exec 3<>/dev/tcp/127.0.0.1/443) 2>/dev/null && exit 0
    sleep 1
done
echo "StandInServer did not start; see $here/server.log" >&2
exit 1
