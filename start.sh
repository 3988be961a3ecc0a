#!/bin/sh
# Builds eSFA to ERP with its plug-in and the stand-ins into build/bin, makes the databases in build/data
# from the schema scripts and stubs/SampleData.sql (when missing, or again with --reset), makes the
# watched folder build/watch and opens the window under Mono (inside Xvfb when there is no display),
# again when Mono's single-instance start ends with "Could not open display" (5 tries at most).
set -e
cd "$(dirname "$0")"
for p in eSFAtoERP/src/eSFAtoERP.vbproj SAPB1Jaltatia/src/SAPB1Jaltatia.vbproj \
         stubs/SqlServerStandIn/SqlServerStandIn.vbproj stubs/SAPbobsCOM/SAPbobsCOM.StandIn.csproj; do
  dotnet build "$p" -nologo -v q -clp:ErrorsOnly
done
mkdir -p build/data build/watch
db() { mono build/bin/SqlServerStandIn.exe build/data "$@"; }
if [ "$1" = "--reset" ] || [ ! -f build/data/eSFA.db ]; then
  db eSFA SAPB1Jaltatia/src/Schema/eSFA.sql
  db eSFAInterface SAPB1Jaltatia/src/Schema/eSFAInterface.sql
  db SBO_ERP stubs/ErpCompany.sql stubs/SampleData.sql
fi
cd build/bin
export MONO_IOMAP=all
set -- mono eSFAtoERP.exe
if [ -z "$DISPLAY" ]; then set -- xvfb-run -a -s "-screen 0 1280x800x24" "$@"; fi
for try in 1 2 3 4 5; do
  { s=0; "$@" 2>&1 >&3 3>&- || s=$?; echo $s >../start.status; } | tee ../start.err >&2
  grep -q "Could not open display" ../start.err || break
done 3>&1
exit "$(cat ../start.status)"
