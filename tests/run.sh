#!/usr/bin/env bash
# The test command: installs what is missing (Mono, Xvfb, PostgreSQL), starts PostgreSQL with the
# ORCA database stand-in, builds, and runs the tests through Mono under Xvfb. Run as root.
set -euo pipefail
cd "$(dirname "$0")/.."
need=()
for p in mono-complete xvfb xauth postgresql; do
    dpkg -s "$p" >/dev/null 2>&1 || need+=("$p")
done
if [ ${#need[@]} -gt 0 ]; then
    apt-get update -q
    DEBIAN_FRONTEND=noninteractive apt-get install -y -q "${need[@]}"
fi
bash stubs/orca/start.sh
LANG=ja_JP.UTF-8 MONO_IOMAP=all DOTNET_CLI_UI_LANGUAGE=en xvfb-run -a dotnet test tests/ORCANyuinSeikyuPrint.Tests
