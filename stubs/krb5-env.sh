# Stand-in for the Windows sign-in (environment part): source this file to point Kerberos
# (MIT krb5, used by Mono's SqlClient for "Integrated Security=True") at the local realm that
# stubs/krb5-realm.sh makes. Every program and test that opens a SqlConnection needs it.
#   . stubs/krb5-env.sh
export CYRELIN_STATE="${CYRELIN_STATE:-/tmp/cyrelin-stubs}"
export KRB5_CONFIG="$CYRELIN_STATE/krb5/krb5.conf"
export KRB5_KDC_PROFILE="$CYRELIN_STATE/krb5/kdc.conf"
export KRB5CCNAME="FILE:$CYRELIN_STATE/krb5/ccache"
