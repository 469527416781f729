#!/usr/bin/env bash
# Writes to $1 a copy of Mono's config in which the serial port's modem-line call (set_signal),
# which a pseudo-terminal refuses, is mapped to a harmless one: only the stand-in runs need it.
set -euo pipefail
monocfg=/etc/mono/config
prefix="$(dirname "$(dirname "$(readlink -f "$(command -v mono)")")")"
[ -f "$prefix/etc/mono/config" ] && monocfg="$prefix/etc/mono/config"
sed 's|^\([[:space:]]*\)<dllmap dll="MonoPosixHelper".*|\1<dllmap dll="MonoPosixHelper" target="libMonoPosixHelper.so" os="!windows"><dllentry dll="libMonoPosixHelper.so" name="set_signal" target="discard_buffer"/></dllmap>|' \
  "$monocfg" > "$1"
