#!/usr/bin/env bash
# Builds the stand-in and the four parts into the site's bin/.
set -euo pipefail
cd "$(dirname "$0")"
for p in stubs/BaseClasses/BaseClasses 004_GalveTor/src/GalveTor 003_CyveNia/src/CyveNia 002_SeldeTia/src/SeldeTia 001_ZenvoVo/src/ZenvoVo; do
  dotnet build "$p.vbproj" -nologo -v q -clp:ErrorsOnly
done
