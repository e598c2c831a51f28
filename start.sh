#!/bin/bash
# Starts the program here: the NetSuite stand-in and an update file served on 127.0.0.1, an
# AppSettings.xml beside the program (written once; later starts read back what was saved), then
# the program itself. Lines typed on standard input are barcode scans.
set -euo pipefail
cd "$(dirname "$0")"
NETSUITE_PORT=${NETSUITE_PORT:-8421}
UPDATE_PORT=${UPDATE_PORT:-8422}
RUN="$PWD/run"
BIN=src/bin/Debug/net48

dotnet build src/ValtatiaTorbeno.vbproj -nologo -v q
dotnet build stubs/NetSuite/NetSuiteStandIn.vbproj -nologo -v q
mkdir -p "$RUN/data" "$RUN/update"
[ -f "$RUN/update/Valtatia.Torbeno.Setup.CAB" ] || cp "$BIN/Valtatia.Torbeno.exe" "$RUN/update/Valtatia.Torbeno.Setup.CAB"

if [ ! -f "$BIN/AppSettings.xml" ]; then
    cat > "$BIN/AppSettings.xml" <<XML
<?xml version="1.0" encoding="utf-8"?>
<clsSettings xmlns:xsi="http://www.w3.org/2001/XMLSchema-instance" xmlns:xsd="http://www.w3.org/2001/XMLSchema">
  <ConnectionString>Data Source = $RUN/data/Data.sdf</ConnectionString>
  <DatabaseDirectory>$RUN/data/</DatabaseDirectory>
  <DatabaseFile>$RUN/data/Data.sdf</DatabaseFile>
  <Device>Intermec</Device>
  <NetSuiteAccount>TSTDRV1234567</NetSuiteAccount>
  <NetSuiteURL>http://127.0.0.1:$NETSUITE_PORT/services/NetSuitePort_2016_1</NetSuiteURL>
  <NetSuiteLoginRole>1013</NetSuiteLoginRole>
  <NetSuiteLoginEmail>stock.user@example.com</NetSuiteLoginEmail>
  <NetSuiteLoginPass>Scan2016</NetSuiteLoginPass>
  <SoftwareUpdateURL>http://127.0.0.1:$UPDATE_PORT/Valtatia.Torbeno.Setup.CAB</SoftwareUpdateURL>
</clsSettings>
XML
fi

mono stubs/NetSuite/bin/Debug/net48/NetSuiteStandIn.exe "$NETSUITE_PORT" > "$RUN/netsuite.log" 2>&1 &
NETSUITE_PID=$!
python3 -m http.server "$UPDATE_PORT" --bind 127.0.0.1 --directory "$RUN/update" > "$RUN/update.log" 2>&1 &
UPDATE_PID=$!
trap 'kill $NETSUITE_PID $UPDATE_PID 2>/dev/null' EXIT
sleep 2

MONO_IOMAP=all FONTCONFIG_FILE="$PWD/fonts.conf" mono "$BIN/Valtatia.Torbeno.exe"
