#!/bin/bash
# Starts the program as a user does: the vendor's server stand-in (stubs/VendorServer) on
# 127.0.0.1, reached through http_proxy; the browser stand-in (stubs/browser) for xdg-open; then
# stt.exe under Mono, under Xvfb when there is no display.
#   bash run.sh [patch.zip]    a patch file makes the stand-in offer it as an update
# Pages and files the program opens are listed in $STT_BROWSER_LOG (default /tmp/stt-browser.log);
# the requests the stand-in receives in /tmp/stt-vendor.log.
cd "$(dirname "$0")"
root=$PWD
patch=${1:+$(realpath "$1")}
[ -f src/bin/Debug/net48/stt.exe ] || dotnet build src/stt.vbproj -nologo -v q || exit 1
[ -f stubs/VendorServer/bin/Debug/net48/VendorServer.exe ] || dotnet build stubs/VendorServer/VendorServer.vbproj -nologo -v q || exit 1
port=${STT_VENDOR_PORT:-18080}
mono stubs/VendorServer/bin/Debug/net48/VendorServer.exe "$port" "$patch" > /tmp/stt-vendor.log 2>&1 &
server=$!
trap 'kill $server' EXIT
export http_proxy=http://127.0.0.1:$port BROWSER=$root/stubs/browser MONO_IOMAP=all
cd src/bin/Debug/net48
if [ -z "$DISPLAY" ]; then
    xvfb-run -a -s "-screen 0 1280x1024x24" mono stt.exe
else
    mono stt.exe
fi
