#!/usr/bin/env bash
# Builds the client and its tests, starts the stub server on a free loopback port with a fresh
# database, runs every test under Xvfb and Mono, stops the stub, and exits with the runner's status.
set -u
cd "$(dirname "$0")/.."
dotnet build tests/GALVETEC.Tests/GALVETEC.Tests.vbproj -nologo -v q || exit 1
work=$(mktemp -d)
port=$(python3 -c 'import socket; s = socket.socket(); s.bind(("127.0.0.1", 0)); print(s.getsockname()[1])')
PUSKESMAS_DB="$work/puskesmas.sqlite" php -S "127.0.0.1:$port" -t stubs > "$work/stub.log" 2>&1 &
stub=$!
trap 'kill $stub 2>/dev/null; rm -rf "$work"' EXIT
for _ in $(seq 50); do
  curl -s -o /dev/null "http://127.0.0.1:$port/AppPuskesmasli/login.php" && break
  sleep 0.2
done
runner=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
PUSKESMAS_SERVER="127.0.0.1:$port" MONO_IOMAP=all xvfb-run -a mono "$runner" \
  tests/GALVETEC.Tests/bin/Debug/net48/GALVETEC.Tests.dll -parallel none -noshadow -noappdomain -xml "$work/results.xml" "$@"
# The status comes from the runner's results: Mono may crash finalizing WinForms objects after
# the last test has run and the results are written.
python3 - "$work/results.xml" <<'PY'
import sys, xml.etree.ElementTree as ET
a = ET.parse(sys.argv[1]).getroot().find("assembly")
failed = int(a.get("failed")) + int(a.get("errors", 0))
print(f"{int(a.get('passed'))} passed, {failed} failed, {int(a.get('skipped'))} skipped")
sys.exit(1 if failed or int(a.get("total")) == 0 else 0)
PY
