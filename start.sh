#!/usr/bin/env bash
# Startet ein Programm mit den Stand-ins, die es braucht, auf dem aktuellen Display. Aufruf: start.sh 001|002
cd "$(dirname "$0")" || exit 1
ROOT=$PWD
[ -e stubs/vdetester/tester.txt ] || cp stubs/vdetester/beispiel.txt stubs/vdetester/tester.txt
[ -e /dev/ttyUSB0 ] || bash stubs/vdetester/start.sh stubs/vdetester/tester.txt >/dev/null || exit 1
export MONO_CONFIG=$ROOT/stubs/vdetester/mono.config
export LANG=de_DE.UTF-8   # beide Programme sind für ein deutsches System gemacht (Mono nimmt die Kultur aus LANG)
case "$1" in
001)
    (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null || bash stubs/sqlserver/start.sh "$ROOT/stubs/sqlserver/tvtdb.db" 1433 >/dev/null || exit 1
    bash stubs/printer/start.sh || exit 1
    cd 001_WindowsApplication1/src/bin/Debug/net48 && exec mono WindowsApplication1.exe ;;
002)
    cd 002_VDETesterExport/src/bin/Debug/net48 && exec mono VDETesterExport.exe ;;
*)
    echo "Aufruf: start.sh 001|002" >&2; exit 2 ;;
esac
