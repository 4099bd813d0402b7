#!/usr/bin/env bash
# Compila todo (programa, stand-ins y pruebas) y ejecuta las pruebas bajo Mono (Xvfb si no hay DISPLAY).
set -eu
cd "$(dirname "$0")/.."
if [ -z "${DISPLAY:-}" ]; then exec xvfb-run -a -s "-screen 0 1280x1024x24" bash "$0" "$@"; fi
dotnet build -v q -nologo WELDETOR.sln
bash stubs/Smtp/setup-smtp.sh >/dev/null
gcc -shared -fPIC -o stubs/LineaSerie/lineapty.so stubs/LineaSerie/lineapty.c -ldl
# Los ajustes (My.Settings) de las pruebas no tocan los del usuario.
export HOME=$(mktemp -d) XDG_CONFIG_HOME= MONO_IOMAP=all
# El stand-in web (IP pública, actualizaciones) se alcanza como proxy, como en weldetor.sh.
export http_proxy=http://127.0.0.1:${PUERTO_WEB:-18080}
export LD_PRELOAD=$PWD/stubs/LineaSerie/lineapty.so
cd tests/WELDETOR.Tests/bin/Debug/net48
mono xunit.console.exe WELDETOR.Tests.dll -parallel none -noappdomain -noshadow "$@"
