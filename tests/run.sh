#!/usr/bin/env bash
# Installe ce qui manque (paquets Debian), construit le programme et lance les tests sous Mono.
set -uo pipefail
cd "$(dirname "$0")/.."
paquets="mono-devel xvfb xauth libgdiplus lame vorbis-tools python3-pyftpdlib"
manque=$(for p in $paquets; do dpkg -s "$p" >/dev/null 2>&1 || echo "$p"; done)
if [ -n "$manque" ]; then
  apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $manque >/dev/null || exit 1
fi
export MONO_IOMAP=all
dotnet build tests/MyRadiomatisme.Tests.vbproj -nologo -v q || exit 1
cd tests/bin/Debug/net48
timeout 1200 xvfb-run -a mono xunit.console.exe MyRadiomatisme.Tests.dll -parallel none -noshadow -noappdomain "$@"
