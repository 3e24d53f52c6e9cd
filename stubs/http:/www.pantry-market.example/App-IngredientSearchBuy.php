#!/bin/sh
# Stands in for the web browser. Debian's Mono runs Process.Start(url) by looking the address up as
# a program on PATH, so this script sits at the address's own path under stubs/ (first on PATH).
# It only prints the address, worked out from its own path, and appends it to $XDG_OPEN_LOG
# (default /tmp/xdg-open.log).
url=$(printf '%s\n' "${0##*/stubs/}" | sed 's#^\([a-z]*:\)/*#\1//#')
echo "browser: $url"
echo "$url" >> "${XDG_OPEN_LOG:-/tmp/xdg-open.log}"
