#!/usr/bin/env bash
# Builds the program and its tests, runs them under Mono (in Xvfb when there is no display) and
# ends with the line "N passed, N failed". Extra arguments go to the xunit console (e.g. -method).
set -u
cd "$(dirname "$0")/.."
dotnet build tests/DalveLin.Tests -nologo -v q || exit 1
runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
cmd=(mono "$runner" tests/DalveLin.Tests/bin/Debug/net48/DalveLin.Tests.dll -parallel none "$@")
if [ -z "${DISPLAY:-}" ]; then cmd=(xvfb-run -a -s "-screen 0 1600x1000x24" "${cmd[@]}"); fi
export MONO_IOMAP=all
"${cmd[@]}" | tee /tmp/dalvelin-tests.log
summary=$(grep -E "Total: [0-9]+" /tmp/dalvelin-tests.log | tail -1)
total=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<<"$summary"); errors=$(sed -E 's/.*Errors: ([0-9]+).*/\1/' <<<"$summary")
failed=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<<"$summary"); skipped=$(sed -E 's/.*Skipped: ([0-9]+).*/\1/' <<<"$summary")
total=${total:-0}; failed=$(( ${failed:-0} + ${errors:-0} ))
echo "$(( total - failed - ${skipped:-0} )) passed, $failed failed"
[ -n "$summary" ] && [ "$failed" -eq 0 ] && [ "$total" -gt 0 ]
