#!/usr/bin/env bash
# Arranca WELDETOR05 en esta máquina con los stand-ins de stubs/ (ver README.md):
#   bash weldetor.sh                          compila, arranca los stand-ins en 127.0.0.1 y el programa
#   bash weldetor.sh estacion PUERTO CLAVE    estación GPRS que conecta a 127.0.0.1:PUERTO con CLAVE
set -u
cd "$(dirname "$0")"
RAIZ=$PWD
SALIDA=bin/Debug/net48
PUERTO_WEB=${PUERTO_WEB:-8080}
PUERTO_PASARELA=${PUERTO_PASARELA:-5001}
PUERTO_SMTP=${PUERTO_SMTP:-587}
BUZON=${BUZON:-/var/tmp/weldetor-correo}
PARAMETROS=${PARAMETROS:-$RAIZ/stubs/Estacion/parametros.mfg}

if [ "${1:-}" = estacion ]; then
    shift
    exec mono "stubs/Estacion/$SALIDA/Estacion.exe" "$PARAMETROS" --gprs 127.0.0.1 "$@"
fi

dotnet build -v q -nologo WELDETOR.sln >/dev/null || { echo "Error de compilación: dotnet build WELDETOR.sln"; exit 1; }
gcc -shared -fPIC -o stubs/LineaSerie/lineapty.so stubs/LineaSerie/lineapty.c -ldl || exit 1

PIDS=()
trap 'kill "${PIDS[@]}" 2>/dev/null' EXIT

# Línea serie: un par pty; el lado del programa se ve como /dev/ttyUSB0, la estación en el otro.
socat pty,raw,echo=0,link=/tmp/weldetor-prog pty,raw,echo=0,link=/tmp/weldetor-est & PIDS+=($!)
for i in $(seq 50); do [ -e /tmp/weldetor-est ] && break; sleep 0.1; done
[ -e /dev/ttyUSB0 ] && [ ! -L /dev/ttyUSB0 ] || ln -sfn "$(readlink -f /tmp/weldetor-prog)" /dev/ttyUSB0
mono "stubs/Estacion/$SALIDA/Estacion.exe" "$PARAMETROS" --serie /tmp/weldetor-est & PIDS+=($!)

# Web (IP pública y actualizaciones), pasarela GPRS y correo.
mono "stubs/Web/$SALIDA/Web.exe" "$PUERTO_WEB" stubs/Web/www & PIDS+=($!)
mono "stubs/Pasarela/$SALIDA/Pasarela.exe" "$PUERTO_PASARELA" & PIDS+=($!)
bash stubs/Smtp/setup-smtp.sh >/dev/null && mkdir -p "$BUZON" && \
    { mono "stubs/Smtp/$SALIDA/Smtp.exe" "$PUERTO_SMTP" "$BUZON" /var/tmp/weldetor-smtp/smtp.gmail.com.pfx & PIDS+=($!); }

cd "src/$SALIDA"
MONO_IOMAP=all http_proxy=http://127.0.0.1:$PUERTO_WEB LD_PRELOAD=$RAIZ/stubs/LineaSerie/lineapty.so mono WELDETOR.exe
