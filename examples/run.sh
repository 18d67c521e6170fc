#!/usr/bin/env bash
# Runs the example host program (ComHost) against the stand-ins:
#   examples/run.sh device [de|en|nl]             QS525 stand-in on 127.0.0.1:1257, then ComHost device 127.0.0.1
#   examples/run.sh report [patientID] [printJob] sample databases in out/sample, then ComHost report
# Dialogs need a display: without DISPLAY the program runs under xvfb-run.
set -euo pipefail
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
dotnet build zalmeno.slnx -nologo -v q -clp:ErrorsOnly
comhost=examples/ComHost/bin/Debug/net48/ComHost.exe
mkdir -p out
display() { if [ -n "${DISPLAY:-}" ]; then "$@"; else xvfb-run -a "$@"; fi; }

case "${1:-}" in
  device)
    mono stubs/QS525Host/bin/Debug/net48/QS525Host.exe 127.0.0.1 1257 QS525-0001 < /dev/null > out/qs525-stand-in.log 2>&1 &
    stand_in=$!
    trap 'kill $stand_in' EXIT
    for i in $(seq 50); do grep -q listening out/qs525-stand-in.log && break; sleep 0.2; done
    display mono "$comhost" device 127.0.0.1 "${2:-en}"
    ;;
  report)
    sample="$(pwd)/out/sample"
    rm -rf "$sample"
    mkdir -p "$sample/Daten" "$sample/Reports/print" "$sample/Reports/temp"
    cp 002_zalmenoReport/src/Reports/*.lst "$sample/Reports/"
    sqlite3 "$sample/Daten/daten5e.db" ".parameter set @sys '$sample/Daten/system5e.db'" "ATTACH DATABASE @sys AS sys" \
      ".read 008_zalmenoDALData5e/src/schema.sql" ".parameter set @dir '$sample'" ".read examples/sample-data.sql"
    display mono "$comhost" report "$sample" "${2:-1}" "${3:-1}"
    ;;
  *)
    echo "usage: examples/run.sh device [de|en|nl] | report [patientID] [printJob]" >&2
    exit 2
    ;;
esac
