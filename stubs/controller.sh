#!/bin/bash
# Stand-in for the keyboard controller on its serial line: makes a pseudo-terminal pair with socat
# and plays the controller (stubs/Controller) on one end. The program's end is $1/ttyUSB0
# (default /tmp/kapazitive-tastatur/ttyUSB0); point the WMI stand-in at it through MSSERIAL_PORTNAME.
set -e
here=$(cd "$(dirname "$0")" && pwd)
dir=${1:-/tmp/kapazitive-tastatur}
mkdir -p "$dir"
dotnet build -v q -nologo "$here/Controller/Controller.vbproj" > /dev/null
socat pty,raw,echo=0,link="$dir/controller" pty,raw,echo=0,link="$dir/ttyUSB0" &
trap 'kill $!' EXIT
while [ ! -e "$dir/controller" ] || [ ! -e "$dir/ttyUSB0" ]; do sleep 0.1; done
mono "$here/Controller/bin/Debug/net48/Controller.exe" "$dir/controller"
