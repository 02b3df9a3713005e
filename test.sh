#!/bin/bash
# Builds every part and runs all the tests under Mono, starting the SQL Server stand-in when absent and an Xvfb.
set -e
root=$(cd "$(dirname "$0")" && pwd)
dotnet build "$root/Archiver.sln" -nologo -v q
"$root/run.sh" SqlServer
export MONO_IOMAP=all
export NTLM_USER_FILE=${NTLM_USER_FILE:-$root/stubs/SqlServer/ntlm_user.txt}
# The tests' windows go to an Xvfb of their own, on a free display that it names once it is ready.
ready=$(mktemp)
Xvfb -screen 0 1024x768x24 -displayfd 3 3>"$ready" >/dev/null 2>&1 &
xvfb=$!
for i in $(seq 100); do [ -s "$ready" ] && break; sleep 0.1; done
[ -s "$ready" ] || { echo "Xvfb did not start" >&2; exit 1; }
export DISPLAY=:$(cat "$ready")
# The tests set their own registry values; the user's are put back afterwards.
key=/etc/mono/registry/LocalMachine/software/lansavik/amv3
saved=$(mktemp -d)
[ -d "$key" ] && cp -a "$key/." "$saved/"
trap 'kill $xvfb 2>/dev/null || true; rm -f "$ready"; rm -rf "$key"; if [ -n "$(ls -A "$saved")" ]; then mkdir -p "$key" && cp -a "$saved/." "$key/"; fi; rm -rf "$saved"' EXIT
runner=${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe
mono "$runner" "$root/tests/ArchiverTests/bin/Debug/net48/ArchiverTests.dll" -noshadow "$@"
