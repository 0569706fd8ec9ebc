#!/usr/bin/env bash
# Avvia il sostituto della centralina: una coppia di pseudo-terminali (socat), un estremo dove il
# programma cerca le porte (/dev/ttyUSB0), l'altro (/tmp/easymyalarm-unit) servito da Centralina.exe.
# Compila anche ptyioctl.so, da caricare con LD_PRELOAD nel programma (vedi README).
# Uso: bash stubs/Centralina/avvia.sh [build del firmware]    Ferma tutto con: kill <PID stampato>
set -euo pipefail
qui="$(cd "$(dirname "$0")" && pwd)"
mkdir -p "$qui/bin"
gcc -shared -fPIC -O2 -o "$qui/bin/ptyioctl.so" "$qui/ptyioctl.c" -ldl
dotnet build "$qui/Centralina.vbproj" -nologo -v q -o "$qui/bin" >/dev/null
PORTA=${EASYMYALARM_PORTA:-/dev/ttyUSB0}
UNITA=${EASYMYALARM_UNITA:-/tmp/easymyalarm-unit}
(
  socat pty,raw,echo=0,link="$PORTA" pty,raw,echo=0,link="$UNITA" &
  socat_pid=$!
  for i in $(seq 50); do [ -e "$UNITA" ] && break; sleep 0.1; done
  mono "$qui/bin/Centralina.exe" "$UNITA" "$@" &
  unita_pid=$!
  trap 'kill $unita_pid $socat_pid 2>/dev/null' EXIT TERM INT
  wait $unita_pid
) &
echo "centralina avviata: PID $!"
