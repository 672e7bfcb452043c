#!/usr/bin/env bash
# Starts the program from its build output with the stand-ins: the stand-in server (stubs/Server)
# on 127.0.0.1:$PORT, the program's outside addresses pointed at it in the output's exe.config, the
# browser engine stand-in, and Mono's path mapping for the code's backslash paths, in the Turkish culture
# the program is written for (tr-TR: dates 18.12.2026, amounts 1.000,00, a decimal comma).
# Use: bash stubs/baslat.sh   (after `dotnet build src/WindowsApplication1.vbproj`; needs $DISPLAY)
set -eu
PORT=${PORT:-8085}
export LANG=tr_TR.UTF-8
cd "$(dirname "$0")/../src/bin/Debug"
adres() { sed -i "/<setting name=\"$1\"/,/<\/value>/ s#<value>.*</value>#<value>$2</value>#" WindowsApplication1.exe.config; }
adres SmsApiAdresi "http://127.0.0.1:$PORT/json/syncreply/"
adres WindowsApplication1_com_vatansms_panel_OztekSmsWebService "http://127.0.0.1:$PORT/webservis/service.php"
adres LisansSayfasi "http://127.0.0.1:$PORT/lisans"
adres YedekSunucusu "http://127.0.0.1:$PORT/"
adres GeriYuklemeSunucusu "http://127.0.0.1:$PORT/"
mono Server.exe "$PORT" server.log &
SUNUCU=$!
trap 'kill $SUNUCU 2>/dev/null' EXIT
sleep 1
MONO_IOMAP=all MONO_BROWSER_ENGINE=webkit mono WindowsApplication1.exe
