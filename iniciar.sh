#!/usr/bin/env bash
# Compila y arranca FEProduccion contra el stand-in de AFIP (stubs/AfipStub) en 127.0.0.1.
# La carpeta de trabajo es run/: bajo Mono, C:\FE\comp.xml es allí un archivo con ese nombre.
# Las direcciones de los servicios se cambian solo en la copia run/FEProduccion.exe.config.
set -euo pipefail
cd "$(dirname "$0")"
PUERTO="${PUERTO:-8089}"
dotnet build src/FEProduccion.vbproj -o run -nologo -v q
dotnet build stubs/AfipStub/AfipStub.vbproj -o run/stub -nologo -v q
cp stubs/Prueba.pfx 'run/C:\FE\Prueba.pfx'
sed -i -e "s#https://servicios1.afip.gov.ar/#http://127.0.0.1:$PUERTO/#" \
       -e "s#https://wsaa.afip.gov.ar/#http://127.0.0.1:$PUERTO/#" run/FEProduccion.exe.config
mono run/stub/AfipStub.exe "http://127.0.0.1:$PUERTO/" &
STUB=$!
trap 'kill $STUB' EXIT
cd run
if [ -n "${DISPLAY:-}" ]; then mono FEProduccion.exe; else xvfb-run -a mono FEProduccion.exe; fi
