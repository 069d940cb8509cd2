#!/bin/sh
# Stand-in for the survey device and adb (Android Debug Bridge) talking to it. It also serves as
# the command interpreter %ComSpec%, which FrmUpLoadModule starts as "/c ""<Plugins>\adb.exe" <command>"";
# Mono hands that line on as one argument, which is split again here.
# The device is attached while ADB_DEVICE_DIR names an existing folder; that folder stands for the
# device, and "install" copies the package into it. Lines end with CR LF, as on Windows.
[ "$1" = "/c" ] && { shift; set -- $*; shift; }
crlf() { printf '%s\r\n' "$@"; }
attached() { [ -n "$ADB_DEVICE_DIR" ] && [ -d "$ADB_DEVICE_DIR" ]; }
case "$1" in
devices)
    crlf "List of devices attached"
    attached && crlf "$(basename "$ADB_DEVICE_DIR")	device"
    crlf "" ;;
install)
    for apk; do :; done
    # Under Mono the path arrives without its backslashes (".../binPluginsdigitalkoson.apk").
    apk=$(printf '%s' "$apk" | tr '\\' /)
    [ -f "$apk" ] || apk=$(printf '%s' "$apk" | sed 's#Plugins\([^/]*\)$#/Plugins/\1#')
    if ! attached; then echo "adb: no devices/emulators found" >&2; exit 1; fi
    if [ ! -f "$apk" ]; then echo "adb: failed to stat $apk: No such file or directory" >&2; exit 1; fi
    cp "$apk" "$ADB_DEVICE_DIR/" || exit 1
    crlf "Performing Streamed Install" "Success" ;;
*)
    echo "adb: unknown command $1" >&2; exit 1 ;;
esac
