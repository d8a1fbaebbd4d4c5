#!/usr/bin/env bash
# Starts a program: scripts/start.sh tingimento (the main program) | padrao (Padrao's own program).
# Builds it if needed, brings up MariaDB with the shipped schema and the PLC stand-in, and runs it
# under Mono (inside Xvfb with openbox when there is no display; take screenshots there with DISPLAY=:99).
set -e
cd "$(dirname "$0")/.."
case "$1" in
  tingimento) exe=TingimentoTextil/src/bin/Debug/TingimentoTextil.exe ;;
  padrao) exe=Padrao/src/bin/Debug/Padrao.exe ;;
  *) echo "usage: scripts/start.sh tingimento | padrao"; exit 2 ;;
esac
[ -f $exe ] || dotnet build TingimentoTextil.slnx -nologo -v q -clp:ErrorsOnly
bash scripts/mariadb.sh
bash scripts/plc.sh start
export MONO_IOMAP=all
cd "$(dirname $exe)"
if [ -z "$DISPLAY" ]; then
  (Xvfb :99 -screen 0 1280x1024x24 >/dev/null 2>&1 &)
  sleep 1
  export DISPLAY=:99
  # A window manager, so the focused window is Form.ActiveForm (the on-screen keyboard types there).
  (openbox >/dev/null 2>&1 &)
fi
exec mono "$(basename $exe)"
