#!/usr/bin/env bash
# Starts the PLC stand-in (stubs/PLC: Modbus TCP on 127.0.0.1:502, Sharp7 stand-in on 102) unless
# it already runs: scripts/plc.sh start. Set a register as a sensor would: scripts/plc.sh set REG VALUE.
cd "$(dirname "$0")/.."
exe=stubs/PLC/bin/Debug/PLC.exe
[ -f $exe ] || dotnet build stubs/PLC/PLC.csproj -nologo -v q -clp:ErrorsOnly
case "$1" in
  start) (exec 3<>/dev/tcp/127.0.0.1/502) 2>/dev/null && exit 0
         (nohup mono $exe >/tmp/plc.log 2>&1 &)
         for i in $(seq 30); do (exec 3<>/dev/tcp/127.0.0.1/502) 2>/dev/null && exit 0; sleep 0.5; done
         echo "PLC stand-in did not start"; exit 1 ;;
  set) mono $exe set "$2" "$3" ;;
  *) echo "usage: scripts/plc.sh start | set REG VALUE"; exit 2 ;;
esac
