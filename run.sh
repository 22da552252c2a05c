#!/usr/bin/env bash
# Builds one program and starts it under Mono: ./run.sh 001 | 002 | 003
# Uses the display in DISPLAY, or a virtual one (xvfb-run) when there is none.
set -euo pipefail
cd "$(dirname "$0")"
case "${1:-}" in
  001) proj=001_RegistryEditor/src/RegistryEditor.vbproj exe=RegistryEditor.exe ;;
  002) proj=002_BelriLia/src/BelriLia.csproj exe=BelriLia.exe ;;
  003) proj=003_VBNETExample/src/VBNETExample.vbproj exe=VBNETExample.exe ;;
  *) echo "usage: $0 001|002|003" >&2; exit 2 ;;
esac
dotnet build "$proj" -nologo -v q -o "build/$1"
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then exec mono "build/$1/$exe"; else exec xvfb-run -a mono "build/$1/$exe"; fi
