#!/bin/sh
# Builds the program and the stand-in radio (stubs/), starts the radio in the program's folder
# (on COM14, or on the port and from the frequency given: ./start.sh COM3 7050000), then the program
# with the modem-line library that lets Mono's SerialPort open the radio's pseudo-terminal.
set -e
cd "$(dirname "$0")"
dotnet build -v q --nologo stubs/CivRadio.vbproj
dotnet build -v q --nologo src/Icomfrekvencetester.vbproj
stubs=$PWD/stubs/bin/Debug/net48
cd src/bin/Debug/net48
mono "$stubs/CivRadio.exe" "$@" &
radio=$!
trap 'kill $radio' EXIT
LD_PRELOAD=$stubs/modemlines.so mono Icomfrekvencetester.exe
