#!/usr/bin/env bash
# Installs what a fresh machine lacks, starts the database and Xvfb, builds the program and runs all the tests.
set -euo pipefail
cd "$(dirname "$0")/.."
if ! command -v mono >/dev/null || ! command -v Xvfb >/dev/null || ! command -v mariadbd >/dev/null; then
  apt-get update -q
  DEBIAN_FRONTEND=noninteractive apt-get install -y -q mono-complete xvfb mariadb-server
fi
bash stubs/database/start.sh
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :97 -screen 0 1280x1024x24 >/dev/null 2>&1 &
  export DISPLAY=:97
  sleep 1
fi
dotnet build tests/DALVATRO.Tests.vbproj -c Release
runner="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
MONO_IOMAP=all mono "$runner" tests/bin/Release/net48/DALVATRO.Tests.dll -parallel none -noshadow
