#!/usr/bin/env bash
# Starts the program: the SQL Server stand-in (stubs/SqlServer) on this machine, then the system menu
# (or the program named as the argument, e.g. bin/EfilingCaller.exe) with Mono, on the current display or
# else under Xvfb. The stand-in stops when the program ends.
set -uo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
[ -f bin/Jalnorex.Pap05.Hts.UI2025.exe ] || dotnet build Hts.slnx -nologo -clp:ErrorsOnly || exit 1
port=$(sed -n 's/.*key="Port" value="\([0-9]*\)".*/\1/p' bin/SqlServerStandIn.exe.config)
mono bin/SqlServerStandIn.exe & server=$!
trap 'kill $server 2>/dev/null' EXIT
for _ in $(seq 100); do (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null && break; sleep 0.2; done
if [ -n "${DISPLAY:-}" ]; then
  mono "${1:-bin/Jalnorex.Pap05.Hts.UI2025.exe}"
else
  xvfb-run -a mono "${1:-bin/Jalnorex.Pap05.Hts.UI2025.exe}"
fi
