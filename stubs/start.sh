#!/bin/bash
# Starts one of the PC programs against the console stand-in (stubs/ConsoleStandIn).
#   stubs/start.sh xc6000|upload [tcp|usb]
# Builds what is missing, prepares the working folder run/<program> with the config file under
# the flat name the program opens, starts the stand-in on 127.0.0.1:$STANDIN_PORT (set-up menu on
# 9999 for the uploader) and on COM7 (socat pseudo-terminal, --stdio), for xc6000 also a reference flow meter on
# COM8, then runs the program with mono (under xvfb-run when DISPLAY is unset). The stand-ins
# stop when the program exits; their log is run/<program>/standin.log.
set -e
PROGRAM="$1"
LINK="${2:-tcp}"
PORT="${STANDIN_PORT:-5081}"
ROOT="$(cd "$(dirname "$0")/.." && pwd)"

case "$PROGRAM" in
    xc6000) PROJ="$ROOT/001_XC6000/src"; EXE="$PROJ/bin/Debug/net48/XC6000.exe" ;;
    upload) PROJ="$ROOT/003_XC6KUpload/src"; EXE="$PROJ/bin/Debug/net48/XC6KUpload.exe" ;;
    *) echo "usage: $0 xc6000|upload [tcp|usb]" >&2; exit 2 ;;
esac
case "$LINK" in
    tcp) CONNECTION=TCP ;;
    usb) CONNECTION=Comm ;;
    *) echo "usage: $0 xc6000|upload [tcp|usb]" >&2; exit 2 ;;
esac

STANDIN="$ROOT/stubs/ConsoleStandIn/bin/Debug/net48/ConsoleStandIn.exe"
[ -f "$STANDIN" ] || dotnet build "$ROOT/stubs/ConsoleStandIn" -nologo -v q
[ -f "$EXE" ] || dotnet build "$PROJ" -nologo -v q || true
if [ ! -f "$EXE" ]; then
    echo "start.sh: $EXE is not built" >&2
    exit 1
fi
bash "$ROOT/stubs/native/build.sh"
NATIVE="$ROOT/stubs/native/lib"

WORK="$ROOT/run/$PROGRAM"
mkdir -p "$WORK"
cd "$WORK"

# One setting a line, label padded to 23 characters, in the order Get_Program_Config_From_File
# reads them (Config.Update_Info writes the same).
setting() { printf '%-23s:%s\r\n' "$1" "$2"; }
{
    setting "Connection_Type" "$CONNECTION"
    setting "Target_IP" "127.0.0.1"
    setting "Target_Port" "$PORT"
    setting "Target_CommPort" "7"
    setting "Default Profile" 'C:\Contoso\XC6000_Default_Profile.pro'
    setting "Metric ONLY" "FALSE"
    setting "Military Time" "FALSE"
    setting "DDMMYY Date Format" "FALSE"
    setting "Default Profile" 'C:\Contoso\XC6000_Manual.pdf'
    setting "Comm Test # Tries" "2"
    setting "Comm Test threshold" "5"
    setting "Auto Profile Numbering" "False"
    setting "Baro Hi Limit (Inches)" "31"
    setting "Baro Lo Limit (Inches)" "23"
    setting "Console Type" "1"
    setting "Firmware Ver" "95"
    setting "USB Delay Value" "0.0015"
} > 'c:\Contoso\xc6000_config.txt'
if [ -f "$ROOT/001_XC6000/src/XC6000_Help.txt" ]; then
    cp "$ROOT/001_XC6000/src/XC6000_Help.txt" 'c:\Contoso\XC6000_Help.txt'
fi
if [ -f "$ROOT/001_XC6000/src/XC6000_Default_Profile.pro" ]; then
    cp "$ROOT/001_XC6000/src/XC6000_Default_Profile.pro" 'C:\Contoso\XC6000_Default_Profile.pro'
fi

PIDS=()
stop_standins() {
    for pid in "${PIDS[@]}"; do kill "$pid" 2>/dev/null || true; done
}
trap stop_standins EXIT
trap 'exit 143' INT TERM

: > standin.log
SETUP_PORT=9999
[ "$PROGRAM" = upload ] || SETUP_PORT=0
mono "$STANDIN" --tcp "$PORT" --setup-port "$SETUP_PORT" 2>>standin.log &
PIDS+=($!)
rm -f COM7 COM8
socat PTY,link=COM7,raw,echo=0 EXEC:"mono $STANDIN --stdio" 2>>standin.log &
PIDS+=($!)
if [ "$PROGRAM" = xc6000 ]; then
    socat PTY,link=COM8,raw,echo=0 EXEC:"mono $STANDIN --rfd 1000 --stdio" 2>>standin.log &
    PIDS+=($!)
fi
for _ in $(seq 50); do [ -e COM7 ] && break; sleep 0.1; done
sleep 1

RUN=(mono "$EXE")
[ -n "$DISPLAY" ] || RUN=(xvfb-run -a "${RUN[@]}")
set +e
FONTCONFIG_FILE="$ROOT/stubs/fonts.conf" LANG=C.UTF-8 LD_PRELOAD="$NATIVE/libtiocm_shim.so" LD_LIBRARY_PATH="$NATIVE" "${RUN[@]}"
exit $?
