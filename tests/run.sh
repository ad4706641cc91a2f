#!/usr/bin/env bash
# Installs what is missing, builds every part and runs the tests under Xvfb with mono.
# Each test class (trait "Programma") starts its own program, so each runs in a runner of its own.
set -uo pipefail
cd "$(dirname "$0")/.."
for p in mono xvfb-run xauth socat gcc openbox; do command -v $p >/dev/null || need=1; done
if [ -n "${need:-}" ]; then
  apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y mono-complete xvfb xauth openbox socat gcc libx11-dev || exit 1
fi
for p in 00{2,3,4}_ConvertiCSV/src/ConvertiCSV.vbproj stubs/devices/Generatori.vbproj tests/DorbeFen.Tests/DorbeFen.Tests.vbproj; do
  dotnet build "$p" -nologo -v q -clp:ErrorsOnly || exit 1
done
# The runner goes beside the tests: My.Application.Info.DirectoryPath is the entry assembly's folder.
cd build/tests/CutDataBase/DorbeFen
cp "$(dotnet nuget locals global-packages --list | sed 's/^[^/]*//')"xunit.runner.console/2.9.3/tools/net472/* .
# The program falls back to "," as decimal separator where the registry has none (Mono): an Italian locale matches it.
export MONO_IOMAP=all LANG=it_IT.UTF-8
passed=0; failed=0
for t in $(grep -rhoE 'Trait\("Programma", "[A-Za-z0-9]+"\)' ../../../../tests --include=*.vb | sed -E 's/.*, "([A-Za-z0-9]+)"\)/\1/' | sort -u); do
  # The runner is ended once it has printed its summary: a thread the program leaves running would keep it alive.
  log=$(mktemp)
  # Mono raises Form.Activated only for the window the window manager makes active (_NET_ACTIVE_WINDOW): openbox does.
  xvfb-run -a -s "-screen 0 1280x1024x24" bash -c "openbox & sleep 1; kill -0 \$! || { echo 'openbox, the window manager, is not running' > $log; exit; }; timeout 600 mono xunit.console.exe DorbeFen.Tests.dll -noshadow -noappdomain -trait Programma=$t > $log 2>&1 & p=\$!; while kill -0 \$p 2>/dev/null && ! grep -q 'Total:' $log; do sleep 1; done; sleep 1; kill \$p 2>/dev/null; wait \$p" >/dev/null 2>&1
  out=$(cat "$log"); rm -f "$log"
  echo "$out"
  if grep -q '^openbox, the window manager, is not running' <<<"$out"; then exit 1; fi
  tot=$(echo "$out" | sed -nE 's/.*Total: ([0-9]+), Errors: ([0-9]+), Failed: ([0-9]+).*/\1 \2 \3/p' | tail -1)
  if [ -z "$tot" ]; then echo "runner for $t ended without a summary"; failed=$((failed+1)); continue; fi
  set -- $tot; passed=$((passed+$1-$2-$3)); failed=$((failed+$2+$3))
done
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ] && [ "$passed" -gt 0 ]
