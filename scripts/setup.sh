#!/usr/bin/env bash
# Prepares this machine to run RPS Eletrônico: Debian packages, the Firebird 3 server with the
# SYSDBA password of the FirebirdConnection setting, and the database DBRPS.FDB (from src/DBRPS.sql)
# for each exe folder given, where the program looks for it: the folder's grandparent + "\DBRPS.FDB".
# Safe to run again.
set -euo pipefail
root=$(cd "$(dirname "$0")/.." && pwd)

need=()
for p in mono-devel xvfb firebird3.0-server firebird3.0-utils; do
    dpkg -s "$p" >/dev/null 2>&1 || need+=("$p")
done
if [ ${#need[@]} -gt 0 ]; then
    apt-get update -q
    DEBIAN_FRONTEND=noninteractive apt-get install -y -q "${need[@]}"
fi

if ! (exec 3<>/dev/tcp/127.0.0.1/3050) 2>/dev/null; then
    su -s /bin/sh firebird -c "/usr/sbin/fbguard -daemon -forever"
    for _ in $(seq 30); do (exec 3<>/dev/tcp/127.0.0.1/3050) 2>/dev/null && break; sleep 1; done
fi

# The setting holds "User=...;Password=...": the program reads the password from its second part.
password=$(sed -n 's/.*<Value Profile="(Default)">[^;]*;[^=]*=\([^<;]*\).*/\1/p' "$root/src/My/Settings.settings")
pwfile=/etc/firebird/3.0/SYSDBA.password
ISC_PASSWORD=$(sed -n 's/^ISC_PASSWORD="\{0,1\}\([^"]*\)"\{0,1\}$/\1/p' "$pwfile")
if [ "$ISC_PASSWORD" != "$password" ]; then
    gsec -user sysdba -password "$ISC_PASSWORD" -modify sysdba -pw "$password"
    sed -i "s/^ISC_PASSWORD=.*/ISC_PASSWORD=\"$password\"/" "$pwfile"
fi

for exedir in "$@"; do
    mkdir -p "$exedir"
    parent=$(cd "$exedir/../.." && pwd)
    top=$(dirname "$parent")
    db="$parent/DBRPS.FDB"
    if [ ! -f "$db" ]; then
        printf "CREATE DATABASE '%s' USER 'SYSDBA' PASSWORD '%s' DEFAULT CHARACTER SET WIN1252;\nINPUT '%s';\n" \
            "$db" "$password" "$root/src/DBRPS.sql" > "$parent/create-db.sql"
        isql-fb -q -i "$parent/create-db.sql"
        rm "$parent/create-db.sql"
        chown firebird:firebird "$db"
    fi
    # The server takes "<top>/<parent's name>\DBRPS.FDB" literally; Mono reads the "\" as "/".
    ln -sfn "$(basename "$parent")/DBRPS.FDB" "$top/$(basename "$parent")\\DBRPS.FDB"
done
