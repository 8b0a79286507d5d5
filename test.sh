#!/usr/bin/env bash
# Builds every part (the program, its stand-ins, the Intermec library and its example) and runs
# every test (VB tests of the program, C# tests of the Intermec library) under Mono and Xvfb.
set -uo pipefail
cd "$(dirname "$0")"
dotnet build AldaDor.slnx -nologo -v q || exit 1
run=(dotnet test AldaDor.slnx --no-build -nologo)
[ -n "${DISPLAY:-}" ] || run=(xvfb-run -a "${run[@]}")
"${run[@]}" 2>&1 | tee /tmp/aldador-test.log
rc=${PIPESTATUS[0]}
grep -Eo '(Passed|Failed)!.*Failed: +[0-9]+, Passed: +[0-9]+' /tmp/aldador-test.log |
  awk -F'[:,]' '{f+=$2; p+=$4} END {printf "%d passed, %d failed\n", p, f}'
exit $rc
