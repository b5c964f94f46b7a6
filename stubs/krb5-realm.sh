#!/bin/sh
# Stand-in for the Windows sign-in that "Integrated Security=True" relies on. On Mono that
# setting means Kerberos (GSSAPI), so this makes a local realm with Debian's krb5-kdc on
# loopback: the service names SqlClient asks for (MSSQLSvc/...) and a ticket for this user.
# Idempotent: creates the realm once, (re)starts the KDC if it is not running, renews the ticket.
# Needs: krb5-kdc, krb5-admin-server (kadmin.local), krb5-user (kinit).
set -e
. "$(dirname "$0")/krb5-env.sh"
K="$CYRELIN_STATE/krb5"
REALM=CYRELIN.LOCAL
PORT="${CYRELIN_KDC_PORT:-60088}"
USERNAME="$(id -un)"
HOST="$(hostname)"
mkdir -p "$K"

cat > "$K/krb5.conf" <<CONF
[libdefaults]
    default_realm = $REALM
    dns_lookup_kdc = false
    dns_lookup_realm = false
    dns_canonicalize_hostname = false
    rdns = false
    forwardable = true
    ticket_lifetime = 7d
    renew_lifetime = 30d
    udp_preference_limit = 1
    default_ccache_name = $KRB5CCNAME
[realms]
    $REALM = {
        kdc = 127.0.0.1:$PORT
    }
[domain_realm]
    localhost = $REALM
    $HOST = $REALM
    127.0.0.1 = $REALM
CONF

cat > "$K/kdc.conf" <<CONF
[kdcdefaults]
    kdc_listen = 127.0.0.1:$PORT
    kdc_tcp_listen = 127.0.0.1:$PORT
[realms]
    $REALM = {
        database_name = $K/principal
        key_stash_file = $K/stash
        acl_file = $K/kadm5.acl
        max_life = 7d
        max_renewable_life = 30d
        supported_enctypes = aes256-cts-hmac-sha1-96:normal aes128-cts-hmac-sha1-96:normal
    }
[logging]
    kdc = FILE:$K/kdc.log
CONF
touch "$K/kadm5.acl"

if [ ! -f "$K/principal" ]; then
    rm -f "$K/user.keytab"
    kdb5_util create -s -r "$REALM" -P "$(head -c 24 /dev/urandom | od -An -tx1 | tr -d ' \n')" >/dev/null
fi

# The user, and every service name SqlClient may ask for (host name, localhost, loopback;
# with the instance name or the TCP port).
addprinc() {
    kadmin.local -q "getprinc $1" 2>/dev/null | grep -q "^Principal:" || kadmin.local -q "addprinc -randkey $1" >/dev/null 2>&1
}
addprinc "$USERNAME"
for h in localhost "$HOST" 127.0.0.1; do
    for s in "" ":sqlexpress" ":SQLEXPRESS" ":1433" ":${CYRELIN_SQL_PORT:-1433}"; do
        addprinc "MSSQLSvc/$h$s"
    done
done
[ -f "$K/user.keytab" ] || kadmin.local -q "ktadd -k $K/user.keytab $USERNAME" >/dev/null

if ! { [ -f "$K/kdc.pid" ] && kill -0 "$(cat "$K/kdc.pid")" 2>/dev/null; }; then
    krb5kdc -P "$K/kdc.pid"
    sleep 0.5
fi
kinit -f -k -t "$K/user.keytab" "$USERNAME@$REALM"
