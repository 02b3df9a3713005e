#!/bin/bash
# Starts one part under Mono, as its user would: ./run.sh DBInstall|DBUninstall|MigrateUtility|ReturnUtility|SqlServer
# Before the program it starts what the Windows machine would have: the SQL Server stand-in (stubs/SqlServer),
# an NTLM identity for Integrated Security, the installer's registry values (HKLM\Software\LansaVik\AMV3) where
# absent, and Xvfb when there is no display.
root=$(cd "$(dirname "$0")" && pwd)
export MONO_IOMAP=all
export NTLM_USER_FILE=${NTLM_USER_FILE:-$root/stubs/SqlServer/ntlm_user.txt}
state=${SQLSERVER_STATE:-$HOME/.sqlserver-standin}
out=bin/Debug/net48

if ! (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; then
  mkdir -p "$state"
  nohup mono "$root/stubs/SqlServer/$out/SqlServer.exe" "$state" 1433 >"$state/server.log" 2>&1 &
  for i in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 0.2; done
fi
[ "$1" = SqlServer ] && exit 0

key=/etc/mono/registry/LocalMachine/software/lansavik/amv3
if ! grep -qs 'name="INSTLOC"' "$key/values.xml"; then
  mkdir -p "$key"
  [ -f "$key/values.xml" ] || printf '<values>\n</values>\n' >"$key/values.xml"
  sed -i "s|</values>|<value name=\"INSTLOC\"\ntype=\"string\">$root/DBInstall/$out</value>\n</values>|" "$key/values.xml"
fi

if [ -z "$DISPLAY" ]; then
  export DISPLAY=:99
  # A socket file left by an Xvfb that has gone is no display: only a server listening on it counts.
  if ! grep -q '@/tmp/.X11-unix/X99$' /proc/net/unix; then
    Xvfb :99 -screen 0 1024x768x24 >/dev/null 2>&1 &
    for i in $(seq 100); do grep -q '@/tmp/.X11-unix/X99$' /proc/net/unix && break; sleep 0.1; done
  fi
fi

case "$1" in
  DBInstall) exe=DBInstall/$out/DBInstall.exe ;;
  DBUninstall) exe=DBUninstall/$out/DBUninstall.exe ;;
  MigrateUtility) exe=MigrateUtility/$out/MigrateUtility.exe ;;
  ReturnUtility) exe=ReturnUtility/$out/ReturnUtility.exe ;;
  *) echo "usage: $0 DBInstall|DBUninstall|MigrateUtility|ReturnUtility|SqlServer" >&2; exit 2 ;;
esac
exec mono "$root/$exe"
