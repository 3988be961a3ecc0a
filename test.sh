#!/usr/bin/env bash
# Builds every part of the solution and runs all test assemblies under Mono (Xvfb when there is
# no display). Its last line is "N passed, N failed", from the xunit runner's totals.
set -uo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build eSFAtoERP.sln -nologo -v q -clp:ErrorsOnly || exit 1
runner="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
tests=(tests/*/bin/Debug/*.Tests.dll)
if [ -z "${DISPLAY:-}" ]; then xvfb=(xvfb-run -a -s "-screen 0 1280x1024x24"); else xvfb=(); fi
"${xvfb[@]}" mono "$runner" "${tests[@]}" -parallel none -noshadow | tee build/test.log
status=${PIPESTATUS[0]}
grep -oE 'Total: *[0-9]+, Errors: *[0-9]+, Failed: *[0-9]+, Skipped: *[0-9]+' build/test.log | tr -dc '0-9,\n' |
  awk -F, '{ t += $1; e += $2; f += $3; s += $4 } END { printf "%d passed, %d failed, %d skipped\n", t - f - e - s, f + e, s }'
exit $status
