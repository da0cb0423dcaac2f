#!/usr/bin/env bash
# Builds the program and runs it on Mono, with the stand-in update server (stubs/update-server)
# on 127.0.0.1 and the AdresseMiseAJour setting pointed at it. The server stops with the program.
set -e
cd "$(dirname "$0")"
dotnet build src/VerifWindowsofficiel.vbproj -c Release -v q -nologo
out=src/bin/Release/net48
port=$(python3 -c 'import socket; s=socket.socket(); s.bind(("127.0.0.1", 0)); print(s.getsockname()[1])')
stubs/update-server/serve.sh "$port" >/dev/null 2>&1 &
server=$!
trap 'kill $server' EXIT
sed -i "s|key=\"AdresseMiseAJour\" value=\"[^\"]*\"|key=\"AdresseMiseAJour\" value=\"http://127.0.0.1:$port/VerifWindows/Version.txt\"|" "$out/VerifWindowsofficiel.exe.config"
sleep 1
MONO_IOMAP=all mono "$out/VerifWindowsofficiel.exe"
