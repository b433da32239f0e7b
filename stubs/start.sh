#!/usr/bin/env bash
# Starts the probe on this machine: the status-website stand-in (stubs/StatusSite) on 127.0.0.1,
# reached through http_proxy, where it is not running already; Tahoma through stubs/fonts.conf;
# and a Mono runtime named BrireDex, so that the single-instance check sees a second copy.
set -e
cd "$(dirname "$0")/.."
port=${STATUS_SITE_PORT:-8765}
dotnet build -v q -nologo src
dotnet build -v q -nologo stubs/StatusSite
if ! (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null; then
  mono stubs/StatusSite/bin/Debug/net48/StatusSite.exe "$port" stubs/server_status.txt &
fi
runtime=${TMPDIR:-/tmp}/briredex-runtime
mkdir -p "$runtime"
[ -x "$runtime/BrireDex" ] || cp "$(readlink -f "$(command -v mono)")" "$runtime/BrireDex"
FONTCONFIG_FILE=$PWD/stubs/fonts.conf http_proxy=http://127.0.0.1:$port exec "$runtime/BrireDex" src/bin/Debug/net48/BrireDex.exe
