#!/bin/bash
# Builds every part and runs all the tests under Mono, starting the SQL Server stand-in and Xvfb when absent.
set -e
root=$(cd "$(dirname "$0")" && pwd)
dotnet build "$root/Archiver.sln" -nologo -v q
"$root/run.sh" SqlServer
export MONO_IOMAP=all
export NTLM_USER_FILE=${NTLM_USER_FILE:-$root/stubs/SqlServer/ntlm_user.txt}
if [ -z "$DISPLAY" ]; then
  export DISPLAY=:99
  [ -S /tmp/.X11-unix/X99 ] || { Xvfb :99 -screen 0 1024x768x24 >/dev/null 2>&1 & }
  for i in $(seq 50); do [ -S /tmp/.X11-unix/X99 ] && break; sleep 0.2; done
fi
# The tests set their own registry values; the user's are put back afterwards.
key=/etc/mono/registry/LocalMachine/software/lansavik/amv3
saved=$(mktemp -d)
[ -d "$key" ] && cp -a "$key/." "$saved/"
trap 'rm -rf "$key"; if [ -n "$(ls -A "$saved")" ]; then mkdir -p "$key" && cp -a "$saved/." "$key/"; fi; rm -rf "$saved"' EXIT
runner=${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe
mono "$runner" "$root/tests/ArchiverTests/bin/Debug/net48/ArchiverTests.dll" -noshadow "$@"
