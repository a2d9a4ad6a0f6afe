#!/usr/bin/env bash
# Installs what is missing (Mono, Xvfb, libgdiplus), builds src/, stubs/ and tests/, and runs the
# tests under a virtual display.
set -e
cd "$(dirname "$0")"
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null || ! ls /usr/lib/libgdiplus.so* >/dev/null 2>&1; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mono-devel xvfb xauth libgdiplus >/dev/null
fi
dotnet build mainForm.slnx
MONO_IOMAP=all xvfb-run -a dotnet test mainForm.slnx --no-build
