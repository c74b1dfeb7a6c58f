#!/bin/bash
# Builds the program and the engine stand-in, serves the shop stand-in (stubs/) on 127.0.0.1:80
# for contoso-shop.example, and starts the program under Mono; the server stops when it exits.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src && dotnet build stubs/mono-webkit
grep -qx '127.0.0.1 contoso-shop.example' /etc/hosts || echo '127.0.0.1 contoso-shop.example' >> /etc/hosts
python3 -m http.server 80 --bind 127.0.0.1 --directory stubs > /dev/null 2>&1 &
server=$!
trap "kill $server" EXIT
export MONO_BROWSER_ENGINE=webkit MONO_PATH=stubs/mono-webkit/bin/Debug/net48
if [ -n "${DISPLAY:-}" ]; then mono src/bin/Debug/net48/ZennoLor.exe; else xvfb-run -a mono src/bin/Debug/net48/ZennoLor.exe; fi
