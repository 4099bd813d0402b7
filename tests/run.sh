#!/usr/bin/env bash
# Compila todo (programa, stand-ins y pruebas) y ejecuta las pruebas bajo Mono (Xvfb si no hay DISPLAY).
set -euo pipefail
cd "$(dirname "$0")/.."
if [ -z "${DISPLAY:-}" ]; then exec xvfb-run -a -e /dev/stderr -s "-screen 0 1280x1024x24" bash "$0" "$@"; fi
dotnet build -v q -nologo WELDETOR.sln
bash stubs/Smtp/setup-smtp.sh >/dev/null
gcc -shared -fPIC -o stubs/LineaSerie/lineapty.so stubs/LineaSerie/lineapty.c -ldl
# Los ajustes (My.Settings) de las pruebas no tocan los del usuario.
export HOME=$(mktemp -d) XDG_CONFIG_HOME= MONO_IOMAP=all
# El stand-in web (IP pública, actualizaciones) se alcanza como proxy, como en weldetor.sh.
export http_proxy=http://127.0.0.1:${PUERTO_WEB:-18080}
export LD_PRELOAD=$PWD/stubs/LineaSerie/lineapty.so
cd tests/WELDETOR.Tests/bin/Debug/net48
salida=$(mktemp)
estado=0
mono xunit.console.exe WELDETOR.Tests.dll -parallel none -noappdomain -noshadow "$@" | tee "$salida" || estado=$?
# Línea de cierre: "N passed, N failed".
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' "$salida" | \
    awk '{ printf "Tests: %d passed, %d failed, %d skipped\n", $1 - $2 - $3 - $4, $2 + $3, $4 }'
exit $estado
