#!/bin/bash
# Runs a command (the program's start, or the tests) inside a network namespace of its own where
# TalneVia's update checks reach the update servers' stand-in and nothing else:
# - lo is up and holds 8.8.8.8, 8.8.4.4 and 1.1.1.1, so the internet checks' pings answer here;
# - updates.example and downloads.example are 127.0.0.1 (/etc/netns/NAME/hosts), no other name
#   resolves (/etc/netns/NAME/resolv.conf points at 127.0.0.1, where no DNS server listens);
# - a self-signed certificate made for downloads.example is trusted by Mono (cert-sync --user,
#   into a Mono user store of the namespace's own: XDG_CONFIG_HOME is set to it, as cert-sync
#   would drop from a store any certificate missing from the bundle it is given); the stand-in
#   stubs/UpdateServer serves the update tree on 80 (HTTP) and 443 (HTTPS, that certificate:
#   $UPDATES_CERT) from $UPDATES_TREE, or from a sample tree that offers an update;
# - on this host Mono starts a program named "c:\dir\file.exe" as /dir/file.exe, while the
#   program downloaded its updater as the file of that literal name in its working folder: in
#   the namespace's own mount namespace /sccwgui and /melsatix show that downloaded updater.
# With --no-server no stand-in is started (the tests start their own). Needs root. Everything it
# made is removed when the command ends. The command sees UPDATES_NETNS (the namespace's name)
# and UPDATES_CERT.
# Usage: stubs/updates-netns.sh [--no-server] COMMAND [ARGS...]
set -e
here=$(cd "$(dirname "$0")" && pwd)
serve=1
if [ "$1" = "--no-server" ]; then serve=; shift; fi
if [ $# -eq 0 ]; then echo "usage: $0 [--no-server] COMMAND [ARGS...]" >&2; exit 2; fi
if [ "$(id -u)" != 0 ]; then echo "$0: needs root (ip netns)" >&2; exit 1; fi

# The stand-ins are built when missing or older than their source (outside the namespace).
for p in UpdateServer CGUIAUPD32; do
    exe="$here/$p/bin/Debug/net48/$p.exe"
    if [ ! -f "$exe" ] || [ -n "$(find "$here/$p" -newer "$exe" -type f \( -name '*.vb' -o -name '*.vbproj' \) -not -path '*/obj/*' | head -1)" ]; then
        dotnet build "$here/$p/$p.vbproj" -nologo -v q -nodeReuse:false -p:UseSharedCompilation=false >&2
    fi
done

ns="talnevia-updates-$$"
tmp=$(mktemp -d)
made=()
server=
cleanup() {
    if [ -n "$server" ]; then kill "$server" 2>/dev/null || true; wait "$server" 2>/dev/null || true; fi
    ip netns del "$ns" 2>/dev/null || true
    rm -rf "/etc/netns/$ns"
    for d in "${made[@]}"; do rmdir "$d" 2>/dev/null || true; done
    rm -rf "$tmp"
}
trap cleanup EXIT
trap 'exit 130' INT TERM

ip netns add "$ns"
ip -n "$ns" link set lo up
for a in 8.8.8.8 8.8.4.4 1.1.1.1; do ip -n "$ns" addr add "$a/32" dev lo; done
[ -d /etc/netns ] || made+=(/etc/netns)
mkdir -p "/etc/netns/$ns"
printf '127.0.0.1 localhost\n127.0.0.1 updates.example downloads.example\n' > "/etc/netns/$ns/hosts"
echo "nameserver 127.0.0.1" > "/etc/netns/$ns/resolv.conf"

export XDG_CONFIG_HOME="$tmp/config" UPDATES_NETNS="$ns" UPDATES_CERT="$tmp/cert.pfx"
openssl req -x509 -newkey rsa:2048 -nodes -days 2 -subj "/CN=downloads.example" \
    -addext "subjectAltName=DNS:downloads.example" -keyout "$tmp/key.pem" -out "$tmp/cert.pem" 2>/dev/null
# The stand-in's copy with its key, in a PKCS#12 form that Mono reads.
openssl pkcs12 -export -in "$tmp/cert.pem" -inkey "$tmp/key.pem" -out "$UPDATES_CERT" -passout pass: \
    -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1
cert-sync --quiet --user "$tmp/cert.pem"

for top in sccwgui melsatix; do
    mkdir -p "$tmp/links/$top/programs/OnlineUpdates"
    ln -s "/proc/self/cwd/c:\\$top\\programs\\OnlineUpdates\\CGUIAUPD32.exe" "$tmp/links/$top/programs/OnlineUpdates/CGUIAUPD32.exe"
    if [ ! -e "/$top" ]; then mkdir "/$top"; made=("/$top" "${made[@]}"); fi
done

if [ -n "$serve" ]; then
    if [ -z "$UPDATES_TREE" ]; then
        export UPDATES_TREE="$tmp/tree"
        mkdir -p "$UPDATES_TREE/infdev/1.0/01012025/0100" "$UPDATES_TREE/cguiaupd32/v1.0.0/11042020/0154"
        printf 1.0 > "$UPDATES_TREE/infdev/latest.txt"
        printf 01012025 > "$UPDATES_TREE/infdev/1.0/latest.txt"
        printf 0100 > "$UPDATES_TREE/infdev/1.0/01012025/latest.txt"
        echo "sample build" > "$UPDATES_TREE/infdev/1.0/01012025/0100/talnevia.exe"
        cp "$here/CGUIAUPD32/bin/Debug/net48/CGUIAUPD32.exe" "$UPDATES_TREE/cguiaupd32/v1.0.0/11042020/0154/"
    fi
    ip netns exec "$ns" mono "$here/UpdateServer/bin/Debug/net48/UpdateServer.exe" "$UPDATES_TREE" "$UPDATES_CERT" > "$tmp/server.log" 2>&1 &
    server=$!
    for _ in $(seq 100); do grep -q "serving" "$tmp/server.log" && break; kill -0 "$server" || break; sleep 0.1; done
    grep -q "serving" "$tmp/server.log" || { cat "$tmp/server.log" >&2; exit 1; }
fi

set +e
ip netns exec "$ns" bash -c 'for top in sccwgui melsatix; do mount --bind "$0/$top" "/$top" || exit 1; done; exec "$@"' "$tmp/links" "$@"
rc=$?
[ -n "$server" ] && sed 's/^/  /' "$tmp/server.log" >&2
exit $rc
