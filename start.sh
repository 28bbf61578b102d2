#!/bin/bash
# Starts the program for real use: MariaDB and the SQL Server stand-in (when not running), then the program under Mono.
# On first use it lays an empty sq.txt beside the program, so the program writes its own second default data server,
# .\sqlexpress, into its settings.
set -e
cd "$(dirname "$0")"
export STANDIN_DATA=${STANDIN_DATA:-$HOME/.talvovio-standin}
export NTLM_USER_FILE=${NTLM_USER_FILE:-$STANDIN_DATA/ntlm-user}
app=src/bin/Debug/net48
[ -f $app/talvovio.exe ] || dotnet build src -nologo -v q
bash stubs/SqlServerStandIn/start-services.sh
[ -f $app/settings.xml ] || [ -f $app/sq.txt ] || : > $app/sq.txt
cd $app && MONO_IOMAP=all exec mono talvovio.exe "$@"
