#!/bin/bash
# Startet den Stellvertreter des VDE-Testers (Gerät an der seriellen Schnittstelle): socat-pty-Paar
# (Programmseite /dev/ttyUSB0) und Simulator im Hintergrund, gibt deren PIDs aus. Aufruf: start.sh DATENDATEI
set -e
D=$(cd "$(dirname "$0")" && pwd)
DATEI=$(realpath "$1")
SIM=/tmp/vdetester.pty
sed -e '1i <!-- Mono-Konfiguration für den Stellvertreter des VDE-Testers: set_signal (DTR/RTS) auf dem pty ohne Fehler -->' -e '/<dllmap dll="MonoPosixHelper" target=/i\	<dllmap dll="MonoPosixHelper"><dllentry dll="libc.so.6" name="set_signal" target="sched_yield"/></dllmap>' /etc/mono/config > "$D/mono.config"
dotnet build "$D" -nologo -v q >&2
socat pty,raw,echo=0,link=/dev/ttyUSB0 pty,raw,echo=0,link=$SIM >> /tmp/vdetester.log 2>&1 < /dev/null &
SOCAT=$!
for i in $(seq 50); do [ -e /dev/ttyUSB0 ] && [ -e $SIM ] && break; sleep 0.1; done
[ -e /dev/ttyUSB0 ] || { echo "/dev/ttyUSB0 fehlt" >&2; kill $SOCAT; exit 1; }
dotnet "$D/bin/Debug/net10.0/VdeTesterStub.dll" "$DATEI" $SIM >> /tmp/vdetester.log 2>&1 < /dev/null &
echo $SOCAT $!
