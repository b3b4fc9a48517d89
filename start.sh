#!/usr/bin/env bash
# Starts GalnoRio as its users do: the SQL Server stand-in (stubs/SqlServer) unless it is running,
# its DSN "pcm Local" in Mono's registry, then the program under Mono.
set -e
cd "$(dirname "$0")"
port=${PCM_PORT:-14330}
dotnet build GalnoRio.slnx -v q -nologo >/dev/null
if ! (exec 3<>/dev/tcp/127.0.0.1/$port) 2>/dev/null; then
    dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll "$port" stubs/SqlServer/pcm.db stubs/SqlServer/pcm.sql src/Procedures/amps.sql &
    until (exec 3<>/dev/tcp/127.0.0.1/$port) 2>/dev/null; do sleep 0.5; done
fi
key="${MONO_REGISTRY_PATH:-/etc/mono/registry}/LocalMachine/software/odbc/odbc.ini/pcm local"
mkdir -p "$key"
cat > "$key/values.xml" <<XML
<values>
<value name="Server" type="string">localhost,$port</value>
<value name="Database" type="string">pcm</value>
<value name="Trusted_Connection" type="string">No</value>
</values>
XML
MONO_IOMAP=all exec mono src/bin/Debug/net48/GalnoRio.exe
