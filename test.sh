#!/usr/bin/env bash
# Builds the native stand-ins and the whole suite (Suite.slnx), then runs every test project of
# the solution under Xvfb and prints one closing line "N passed, N failed".
set -u
cd "$(dirname "$0")"
export MONO_IOMAP=all
make -s -C stubs/native || { echo "0 passed, 1 failed"; exit 1; }
dotnet build Suite.slnx -nologo -v q || { echo "0 passed, 1 failed"; exit 1; }
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
runner="$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
passed=0; failed=0
for proj in $(grep -o 'tests/[^"]*\.vbproj' Suite.slnx); do
  name=$(basename "$proj" .vbproj)
  # Each run gets its own home and temp folder: Mono's file dialogs open the last folder they saw
  # (kept under ~/.mono) and list it whole, and the licence checks read Mono's registry there.
  # 004 and 005 run the historian window on a second UI thread, as their code does; Mono's text
  # drawing (Pango, fontconfig) is not thread-safe and now and then aborts the runtime, whose crash
  # reporter may then hang: the runtime itself is stopped after five minutes. A run that ends with
  # no summary is run again, up to three times, and says so; failed tests are never rerun.
  for attempt in 1 2 3; do
    sandbox=$(mktemp -d); log="$sandbox/run.log"
    HOME="$sandbox" TMPDIR="$sandbox" timeout -k 10 360 xvfb-run -a -s "-screen 0 1280x1024x24" timeout -k 10 300 mono "$runner" "$(dirname "$proj")/bin/Debug/net48/$name.dll" -noshadow 2>&1 | tee "$log"
    sum=$(grep -oE "Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+" "$log" | tail -1)
    rm -rf "$sandbox"
    [ -n "$sum" ] && break
    echo "$name: the runtime ended the run before its summary (attempt $attempt)"
  done
  if [ -z "$sum" ]; then failed=$((failed + 1)); continue; fi
  read -r total errors fails skipped <<< "$(echo "$sum" | grep -oE "[0-9]+" | tr '\n' ' ')"
  passed=$((passed + total - errors - fails - skipped)); failed=$((failed + errors + fails))
done
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ]
