#!/usr/bin/env bash
# Builds the program and the stand-ins in stubs/, lays the Configs folder into the app-data folder
# when it is not there yet (the setup's part), starts the web stand-in on a free port and then the
# program, which reaches the web stand-in through http_proxy. The web stand-in stops with the
# program. GPUZ_CARD (core,memory,shader,shadermodel) passes through to the gpuz.exe stand-in.
set -e
cd "$(dirname "$0")"
out=src/bin/Debug/net48

dotnet build src -nologo -v q
dotnet build stubs/Installer -nologo -v q -o "$out"
dotnet build stubs/Gpuz -nologo -v q -o "$out"
dotnet build stubs/WebServer -nologo -v q

appdata="${XDG_CONFIG_HOME:-$HOME/.config}/ENBSeries Configurator for GTA San Andreas"
if [ ! -d "$appdata/Configs" ]; then
  mkdir -p "$appdata/Configs"
  cp src/Configs/* "$appdata/Configs/"
fi

port=$(python3 -c 'import socket; s = socket.socket(); s.bind(("127.0.0.1", 0)); print(s.getsockname()[1])')
mono stubs/WebServer/bin/Debug/net48/WebServer.exe "$port" stubs/web &
server=$!
trap 'kill $server' EXIT

MONO_IOMAP=all http_proxy="http://127.0.0.1:$port" mono "$out/ENBSeriesConfiguratorforGTASA.exe"
