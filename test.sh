#!/usr/bin/env bash
# Builds every part of the solution and runs all test assemblies under Mono (Xvfb when there is
# no display), again when the window tests' start ends with "Could not open display" (3 tries at most).
# Its last line is "N passed, N failed, N skipped", from the xunit runner's totals.
set -uo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build eSFAtoERP.sln -nologo -v q -clp:ErrorsOnly || exit 1
runner="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
tests=(tests/*/bin/Debug/*.Tests.dll)
if [ -z "${DISPLAY:-}" ]; then xvfb=(xvfb-run -a -s "-screen 0 1280x1024x24"); else xvfb=(); fi
for try in 1 2 3; do
  "${xvfb[@]}" mono "$runner" "${tests[@]}" -parallel none -noshadow 2>&1 | tee build/test.log
  status=${PIPESTATUS[0]}
  grep -q "Could not open display" build/test.log || break
done
grep -oE 'Total: *[0-9]+, Errors: *[0-9]+, Failed: *[0-9]+, Skipped: *[0-9]+' build/test.log | tr -dc '0-9,\n' |
  awk -F, '{ t += $1; e += $2; f += $3; s += $4 } END { printf "%d passed, %d failed, %d skipped\n", t - f - e - s, f + e, s }'
exit $status
