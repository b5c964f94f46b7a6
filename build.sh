#!/usr/bin/env bash
# Builds the stand-ins, the updater, CYRELIN and the tests (Release).
set -e
cd "$(dirname "$0")"
for p in stubs/PowerPacks stubs/SqlServer stubs/Terminal stubs/Firmware 001_DownloadArquivos/src/DownloadArquivos.vbproj 002_CYRELIN/src/CYRELIN.vbproj tests/CYRELIN.Tests; do
  [ -e "$p" ] || continue
  dotnet build "$p" -c Release -nologo -v q -clp:ErrorsOnly
done
