#!/usr/bin/env bash
# Stand-in for the Windows desktop the program expects; runs COMMAND... inside it:
#  - a display: Xvfb when no DISPLAY is set, with the openbox window manager (active windows);
#  - fonts: fonts.conf aliases "Microsoft Sans Serif" to Liberation Sans (forms keep their size);
#  - a printer: CUPS with the cups-pdf printer "PDF" as default (printed pages land in ~/PDF);
#  - the shell's "open": xdg-open here logs its target to $OPENER_LOG, opener.c (LD_PRELOAD)
#    hands Mono's Process.Start of a URL or document to it;
#  - Belgian French regional settings (LANG=fr_BE.UTF-8).
# Usage: stubs/desktop.sh COMMAND [ARG...]
set -e
here=$(cd "$(dirname "$0")" && pwd)
pids=()
trap 'kill "${pids[@]}" 2>/dev/null || true' EXIT

if [ -z "$DISPLAY" ]; then
    n=57
    while [ -e /tmp/.X$n-lock ]; do n=$((n + 1)); done
    export DISPLAY=:$n
    Xvfb "$DISPLAY" -screen 0 1280x1024x24 -nolisten tcp >/dev/null 2>&1 &
    pids+=($!)
    for _ in $(seq 50); do xdpyinfo >/dev/null 2>&1 && break; sleep 0.1; done
fi
if ! xprop -root _NET_SUPPORTING_WM_CHECK 2>/dev/null | grep -q "window id"; then
    openbox >/dev/null 2>&1 &
    pids+=($!)
    for _ in $(seq 50); do xprop -root _NET_SUPPORTING_WM_CHECK 2>/dev/null | grep -q "window id" && break; sleep 0.1; done
fi

export FONTCONFIG_FILE="$here/fonts.conf"

if ! lpstat -r 2>/dev/null | grep -q "is running"; then
    mkdir -p /run/cups
    cupsd
    for _ in $(seq 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.1; done
fi
if ! lpstat -p PDF >/dev/null 2>&1; then
    lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null
    lpadmin -d PDF
fi

mkdir -p "$here/build"
[ "$here/build/opener.so" -nt "$here/opener.c" ] || gcc -shared -fPIC -O2 -o "$here/build/opener.so" "$here/opener.c" -ldl
export OPENER_LOG=${OPENER_LOG:-/tmp/opened.log}
export PATH="$here:$PATH"
export LANG=fr_BE.UTF-8

LD_PRELOAD="$here/build/opener.so${LD_PRELOAD:+:$LD_PRELOAD}" "$@"
