#!/usr/bin/env bash
# Starts the SQL Server stand-in (stubs/SqlServerStandIn) on the port of the program's connection
# string (127.0.0.1:14333 in App.config), then the program under Mono (inside Xvfb when there is no
# display). Build first: dotnet build SIGT.slnx
set -euo pipefail
root=$(cd "$(dirname "$0")" && pwd)
out="$root/009_SistemadeGestionTecnica/src/bin/Debug/net48"
standin="$root/stubs/SqlServerStandIn/bin/Debug/net48/SqlServerStandIn.exe"
datos="${SIGT_DATOS:-$root/datos}"
puerto=$(grep -o '127\.0\.0\.1,[0-9]*' "$out/SistemadeGestionTecnica.exe.config" | cut -d, -f2)
export LANG=es_AR.UTF-8 MONO_IOMAP=all

# Repuestos.Guardar reads C:\FOTOS REPUESTOS_2011\default.jpg; under MONO_IOMAP=all that path is
# "C:/FOTOS REPUESTOS_2011/default.jpg" below the working directory: a blank placeholder goes there.
mkdir -p "$datos" "$out/C:/FOTOS REPUESTOS_2011"
cp -n "$root/009_SistemadeGestionTecnica/src/Resources/Placeholder.png" "$out/C:/FOTOS REPUESTOS_2011/default.jpg"

mono "$standin" --port "$puerto" --data "$datos" --schema "$out/Base/SIGT.sql" &
standin_pid=$!
trap 'kill $standin_pid 2>/dev/null || true' EXIT
for _ in $(seq 100); do (echo > "/dev/tcp/127.0.0.1/$puerto") 2>/dev/null && break; sleep 0.1; done

cd "$out"
if [ -n "${DISPLAY:-}" ]; then
  mono SistemadeGestionTecnica.exe
else
  xvfb-run -a -s "-screen 0 1280x1024x24" mono SistemadeGestionTecnica.exe
fi
