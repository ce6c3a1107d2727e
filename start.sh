#!/usr/bin/env bash
# Builds the program and the web service's stand-in (stubs/AreaCodeWorldServer), starts the
# stand-in on localhost:18089 (the URL in src/App.config), runs the program from its output
# folder, where Settings.xml is, and stops the stand-in when the program ends.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src -v q -nologo
dotnet build stubs/AreaCodeWorldServer -v q -nologo
mono stubs/AreaCodeWorldServer/bin/Debug/net48/AreaCodeWorldServer.exe &
stub=$!
trap 'kill $stub' EXIT
for try in $(seq 50); do (exec 3<>/dev/tcp/localhost/18089) 2>/dev/null && break; sleep 0.1; done
cd src/bin/Debug/net48
if [ -n "${DISPLAY:-}" ]; then
    mono AreaCodeWorldDesktop.exe
else
    xvfb-run -a -s "-screen 0 1280x1024x24" mono AreaCodeWorldDesktop.exe
fi
