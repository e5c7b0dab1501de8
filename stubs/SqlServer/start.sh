#!/usr/bin/env bash
# Starts what stands in for SQL Server instance (local)\EnergyTrac, each part only if it is not
# running yet: Debian's MariaDB, the databases (master's lists, ET2000TS and ET2000 from
# EnergyTrac/db; loading again keeps existing rows), and the TDS stand-in on 127.0.0.1:1433.
# Also puts RenroRia's connection-string file where clsDAL looks (Program Files is "" under Mono)
# and the NTLM user file that Integrated Security=SSPI needs (export NTLM_USER_FILE to use it), and
# lists the instances in the registry (HKLM\SOFTWARE\Microsoft\Microsoft SQL Server).
set -e
cd "$(dirname "$0")/../.."
mariadb -e "SELECT 1" >/dev/null 2>&1 || service mariadb start >/dev/null
for f in stubs/SqlServer/master.sql EnergyTrac/db/*.sql; do mariadb < "$f"; done

[ -f /EnergyTrac/ETConnectionString.txt ] || { mkdir -p /EnergyTrac &&
  printf '%s' 'Data Source=(local)\EnergyTrac;Initial Catalog=ET2000TS;Integrated Security=SSPI' > /EnergyTrac/ETConnectionString.txt; }
ntlm="$HOME/.config/EnergyTrac/ntlm_user"
[ -f "$ntlm" ] || { mkdir -p "$(dirname "$ntlm")" && echo "WORKGROUP:$(id -un):EnergyTrac" > "$ntlm"; }
# As SQL Server's setup does, the instances are listed in the registry (Mono keeps HKLM in files).
reg="${MONO_REGISTRY_PATH:-/etc/mono/registry}/LocalMachine/software/microsoft/microsoft sql server"
[ -f "$reg/values.xml" ] || { mkdir -p "$reg" && printf '%s\n' '<values>' \
  '<value name="InstalledInstances" type="string-array"><string>MSSQLSERVER</string><string>ENERGYTRAC</string></value>' \
  '</values>' > "$reg/values.xml"; }
# and, as on every Windows machine, the processor's identifier (RenroRia's meter log reads it).
cpu="${MONO_REGISTRY_PATH:-/etc/mono/registry}/LocalMachine/hardware/description/system/centralprocessor/0"
[ -f "$cpu/values.xml" ] || { mkdir -p "$cpu" && printf '%s\n' '<values>' \
  "<value name=\"Identifier\" type=\"string\">$(uname -m | sed 's/x86_64/Intel64/') Family 6</value>" '</values>' > "$cpu/values.xml"; }

if ! (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; then
  exe=stubs/SqlServer/bin/Debug/SqlServer.exe
  [ -f "$exe" ] || dotnet build -v q stubs/SqlServer/SqlServer.csproj >/dev/null
  nohup mono "$exe" > "${TMPDIR:-/tmp}/SqlServer-stand-in.log" 2>&1 &
  for _ in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 0.2; done
fi
