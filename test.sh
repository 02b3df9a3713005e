#!/bin/bash
# Builds every part and runs all the tests under Mono, on a SQL Server stand-in of their own and an Xvfb.
set -e
root=$(cd "$(dirname "$0")" && pwd)
dotnet build "$root/Archiver.sln" -nologo -v q
export MONO_IOMAP=all
export NTLM_USER_FILE=${NTLM_USER_FILE:-$root/stubs/SqlServer/ntlm_user.txt}
# The stand-in's state and the tests' temporary folders live in one folder that goes at the end (its name lower
# case, as MigrateUtility makes the new archive folders). Only one stand-in can answer for .\SQLEXPRESS: the
# user's, when it runs, stops meanwhile and starts again on its own state.
work=/tmp/archiver-run-$$
mkdir "$work"
user=$(pgrep -f 'SqlServer/bin/Debug/net48/SqlServer\.exe' | head -1)
if [ -n "$user" ]; then
  userstate=$(tr '\0' '\n' </proc/$user/cmdline | sed -n 3p)
  kill $user
  while kill -0 $user 2>/dev/null; do sleep 0.1; done
fi
SQLSERVER_STATE=$work/state "$root/run.sh" SqlServer
# The tests' windows go to an Xvfb of their own, on a free display that it names once it is ready.
Xvfb -screen 0 1024x768x24 -displayfd 3 3>"$work/display" >/dev/null 2>&1 &
xvfb=$!
# The tests set their own registry values; the user's are put back afterwards.
key=/etc/mono/registry/LocalMachine/software/lansavik/amv3
mkdir "$work/saved"
[ -d "$key" ] && cp -a "$key/." "$work/saved/"
finish() {
  kill $xvfb 2>/dev/null || true
  pkill -f "SqlServer.exe $work/state" || true
  while pgrep -f "SqlServer.exe $work/state" >/dev/null; do sleep 0.1; done
  rm -rf "$key"
  if [ -n "$(ls -A "$work/saved")" ]; then mkdir -p "$key" && cp -a "$work/saved/." "$key/"; fi
  rm -rf "$work"
  if [ -n "$user" ]; then SQLSERVER_STATE=$userstate "$root/run.sh" SqlServer; fi
}
trap finish EXIT
for i in $(seq 100); do [ -s "$work/display" ] && break; sleep 0.1; done
[ -s "$work/display" ] || { echo "Xvfb did not start" >&2; exit 1; }
export DISPLAY=:$(cat "$work/display")
runner=${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe
TMPDIR=$work mono "$runner" "$root/tests/ArchiverTests/bin/Debug/net48/ArchiverTests.dll" -noshadow "$@"
