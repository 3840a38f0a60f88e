#!/bin/bash
# Builds if needed, starts the stand-ins in stubs/ and the program against them, and stops the
# stand-in service when the program ends. Their log: demoraum.log (or $DEMORAUM_LOG).
set -e
cd "$(dirname "$0")"
dotnet build -v q -nologo stubs/Dienst/Dienst.vbproj
dotnet build -v q -nologo src/App.vbproj
export DEMORAUM_LOG="${DEMORAUM_LOG:-$PWD/demoraum.log}"
mono stubs/Dienst/bin/Debug/net48/Dienst.exe 8780 198.51.100.7 "$DEMORAUM_LOG" &
trap "kill $!" EXIT
until (exec 3<>/dev/tcp/127.0.0.1/8780) 2>/dev/null; do sleep 0.2; done
export http_proxy=http://127.0.0.1:8780 no_proxy=localhost,127.0.0.1 PATH="$PWD/stubs:$PATH"
if [ -n "$DISPLAY" ]; then mono src/bin/Debug/net48/App.exe; else xvfb-run -a mono src/bin/Debug/net48/App.exe; fi
