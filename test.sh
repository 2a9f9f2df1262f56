#!/usr/bin/env bash
# Builds every project of the solution and runs the tests under Mono, installing first what is
# missing (Mono, Xvfb, the CUPS PDF printer). Prints the runner's summary as "N passed, N failed".
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1
pkgs=()
command -v mono >/dev/null || pkgs+=(mono-complete)
command -v xvfb-run >/dev/null || pkgs+=(xvfb xauth)
if [ ${#pkgs[@]} -gt 0 ]; then
  apt-get update -q
  DEBIAN_FRONTEND=noninteractive apt-get install -y -q "${pkgs[@]}"
fi
bash stubs/cups-pdf.sh
dotnet build PuntoDeVenta.sln -c Release
# The SQL Server stand-in, on a port of the tests' own and an empty data folder, for this run only.
export SQLWP_PORT=${SQLWP_PORT:-14333} SQLWP_PASSWORD=Galronex2026
export SQLWP_SERVER=127.0.0.1,$SQLWP_PORT
datos=$(mktemp -d)
dotnet run -c Release --no-build --project stubs/SqlServer -- --port "$SQLWP_PORT" --data "$datos" \
  --password "$SQLWP_PASSWORD" >"$datos/server.log" 2>&1 &
servidor=$!
trap 'kill $servidor 2>/dev/null || true' EXIT
for i in $(seq 1 240); do grep -q listening "$datos/server.log" && break; sleep 0.5; done
grep -q listening "$datos/server.log" || { cat "$datos/server.log"; exit 1; }
cd tests/bin/Release/net48
set +e
timeout 1800 xvfb-run -a mono xunit.console.exe Tests.dll -noshadow 2>&1 | tee "$datos/xunit.log"
rc=${PIPESTATUS[0]}
set -e
read -r total errors failed skipped < <(sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' "$datos/xunit.log" | tail -1)
echo "$((total - errors - failed - skipped)) passed, $((failed + errors)) failed, $skipped skipped"
exit $rc
