# Stops what stubs/start.sh started (and the display .ci/run adds).
. "$(dirname "$0")/krb5-env.sh"
for n in sql terminal firmware wm xvfb wm2 xvfb2; do
  [ -f "$CYRELIN_STATE/$n.pid" ] && kill "$(cat "$CYRELIN_STATE/$n.pid")" 2>/dev/null && rm -f "$CYRELIN_STATE/$n.pid"
done
[ -f "$CYRELIN_STATE/krb5/kdc.pid" ] && kill "$(cat "$CYRELIN_STATE/krb5/kdc.pid")" 2>/dev/null && rm -f "$CYRELIN_STATE/krb5/kdc.pid"
exit 0
