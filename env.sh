# Sourced by run.sh and test.sh: installs what is missing on a new machine and sets the environment Mono needs.
need=""
command -v mono >/dev/null || need="$need mono-devel"
[ -e /usr/lib/mono/4.5/System.Windows.Forms.dll ] || need="$need libmono-system-windows-forms4.0-cil"
command -v xvfb-run >/dev/null || need="$need xvfb"
fc-list 2>/dev/null | grep -q "Nimbus Sans" || need="$need fonts-urw-base35"
if [ -n "$need" ]; then
  apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null || exit 1
fi
here=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
export LANG=de_DE.UTF-8 MONO_IOMAP=all FONTCONFIG_FILE="$here/fonts.conf"
