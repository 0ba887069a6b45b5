#!/usr/bin/env bash
# Builds the client, starts the stub server on 127.0.0.1:8080 and the client (in Xvfb when there
# is no display), and stops the stub when the client exits.
set -u
cd "$(dirname "$0")"
dotnet build src/GALVETEC.vbproj -nologo -v q || exit 1
php -S 127.0.0.1:8080 -t stubs > /tmp/galvetec-stub.log 2>&1 &
stub=$!
trap 'kill $stub 2>/dev/null' EXIT
echo "On the login page type: server 127.0.0.1:8080, press Cek, then user admin, password admin12345."
if [ -n "${DISPLAY:-}" ]; then
  MONO_IOMAP=all mono src/bin/Debug/net48/GALVETEC.exe
else
  MONO_IOMAP=all xvfb-run -a mono src/bin/Debug/net48/GALVETEC.exe
fi
