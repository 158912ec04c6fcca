#!/bin/sh
# Stand-in for the sample Active Directory domain controller: starts OpenLDAP's
# slapd with this folder's configuration on ldap://127.0.0.1:PORT/.
# Usage: start.sh PORT DATADIR
# Makes a fresh database in DATADIR, loads sample.ldif, starts slapd in the
# background (its pid goes to DATADIR/slapd.pid) and returns once it answers.
set -e
PORT="$1"
DATADIR="$2"
[ -n "$PORT" ] && [ -n "$DATADIR" ] || { echo "usage: $0 PORT DATADIR" >&2; exit 2; }
STUBDIR=$(cd "$(dirname "$0")" && pwd)
mkdir -p "$DATADIR"
DATADIR=$(cd "$DATADIR" && pwd)

rm -rf "$DATADIR/db" "$DATADIR/slapd.pid" "$DATADIR/slapd.args"
mkdir -p "$DATADIR/db"
sed -e "s|@STUBDIR@|$STUBDIR|g" -e "s|@DATADIR@|$DATADIR|g" "$STUBDIR/slapd.conf" > "$DATADIR/slapd.conf"

slapadd -q -f "$DATADIR/slapd.conf" -l "$STUBDIR/sample.ldif"
slapd -f "$DATADIR/slapd.conf" -h "ldap://127.0.0.1:$PORT/" || { echo "slapd did not start on port $PORT" >&2; exit 1; }

i=0
until ldapsearch -x -LLL -H "ldap://127.0.0.1:$PORT/" -b "dc=sample,dc=local" -s base dn >/dev/null 2>&1; do
    i=$((i + 1))
    if [ $i -ge 50 ]; then
        echo "slapd did not answer on port $PORT" >&2
        exit 1
    fi
    sleep 0.2
done
