# Starts what CYRELIN needs from stubs/ and sets the environment it runs with. Source it:
#   . stubs/start.sh
# - the Windows sign-in stand-in (a local Kerberos realm, stubs/krb5-realm.sh),
# - the SQL Server stand-in (stubs/SqlServer) on 127.0.0.1:1433 with SQL Browser on UDP 1434,
# - the shop terminal stand-in (stubs/Terminal) on 127.0.0.1:7878,
# - the firmware server stand-in (stubs/Firmware) on 127.0.0.1:8079, reached through http_proxy,
# - Xvfb on the first free display from :99, with the openbox window manager, when there is no display.
# State (databases, terminal data, Kerberos realm) goes under $CYRELIN_STATE (default /tmp/cyrelin-stubs).
_stubs="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
. "$_stubs/krb5-env.sh"
mkdir -p "$CYRELIN_STATE"
sh "$_stubs/krb5-realm.sh" || return 1

_start() { # name, then the command
  local name=$1; shift
  if [ -f "$CYRELIN_STATE/$name.pid" ] && kill -0 "$(cat "$CYRELIN_STATE/$name.pid")" 2>/dev/null; then return 0; fi
  nohup "$@" >"$CYRELIN_STATE/$name.log" 2>&1 &
  echo $! >"$CYRELIN_STATE/$name.pid"
}
_start sql mono "$_stubs/SqlServer/bin/Release/net48/SqlServer.exe" "$CYRELIN_STATE/sql" 1433 CYRELIN=YOUR_DB_PASSWORD
_start terminal mono "$_stubs/Terminal/bin/Release/net48/Terminal.exe" 127.0.0.1:7878 "$CYRELIN_STATE/terminal"
# With nothing published yet, the firmware server offers the installed release (no update).
_fw="${CYRELIN_FIRMWARE:-$CYRELIN_STATE/firmware}"
if [ ! -f "$_fw/Cyrelin/CYRELIN.zip" ] && [ -f "$_stubs/../002_CYRELIN/src/bin/Release/net48/CYRELIN.exe" ]; then
  mkdir -p "$_fw/Cyrelin"
  (cd "$_stubs/../002_CYRELIN/src/bin/Release/net48" && zip -q "$_fw/Cyrelin/CYRELIN.zip" CYRELIN.exe)
fi
if [ -f "$_stubs/Firmware/bin/Release/net48/Firmware.exe" ]; then
  _start firmware mono "$_stubs/Firmware/bin/Release/net48/Firmware.exe" 127.0.0.1:8079 "$_fw"
fi
if [ -z "${DISPLAY:-}" ]; then
  _d=99
  while [ -e /tmp/.X$_d-lock ]; do _d=$((_d + 1)); done
  _start xvfb Xvfb :$_d -screen 0 1600x1000x24 -nolisten tcp
  export DISPLAY=:$_d
  for _i in $(seq 1 50); do [ -e /tmp/.X11-unix/X$_d ] && break; sleep 0.1; done
  # A window manager, so that forms get activated and SendKeys reaches them.
  _start wm openbox
  unset _d
fi
export MONO_IOMAP=all LANG=pt_PT.UTF-8 LC_ALL=pt_PT.UTF-8
# The forms are laid out in Microsoft Sans Serif and Segoe UI (AutoScaleMode.Font, 6x13). Debian has
# neither and would give DejaVu Sans (7x14), so every form would grow by about 7/6. Microsoft Sans Serif,
# the forms' own font, is aliased to Liberation Sans (fonts-liberation, Arial's metrics, 6x13 again).
# Segoe UI, the labels' font, to FreeSans (fonts-freefont-ttf, Helvetica's widths): Mono's Label draws
# nothing when its first line is taller than the label, and a FreeSans line fits the labels' designed
# heights where a Liberation Sans one does not (Segoe UI 14.25 in the 22-px titles: 20 px against 23).
cat >"$CYRELIN_STATE/fonts.conf" <<'EOF'
<?xml version="1.0"?>
<!DOCTYPE fontconfig SYSTEM "urn:fontconfig:fonts.dtd">
<fontconfig>
  <include ignore_missing="yes">/etc/fonts/fonts.conf</include>
  <alias binding="same"><family>Microsoft Sans Serif</family><prefer><family>Liberation Sans</family></prefer></alias>
  <alias binding="same"><family>Segoe UI</family><prefer><family>FreeSans</family></prefer></alias>
  <alias binding="same"><family>Segoe UI Semibold</family><prefer><family>FreeSans</family></prefer></alias>
  <alias binding="same"><family>Segoe UI Black</family><prefer><family>FreeSans</family></prefer></alias>
</fontconfig>
EOF
export FONTCONFIG_FILE="$CYRELIN_STATE/fonts.conf"
export http_proxy=http://127.0.0.1:8079 no_proxy=127.0.0.1,localhost
for _i in $(seq 1 100); do
  (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && (exec 3<>/dev/tcp/127.0.0.1/7878) 2>/dev/null && break
  sleep 0.2
done
unset _i _stubs _fw
