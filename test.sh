#!/bin/bash
# Builds everything and runs the xunit tests under Mono (and Xvfb when no display is set).
set -e
cd "$(dirname "$0")"
dotnet build GalriDor.sln -nologo -v q
export MONO_IOMAP=all
RUNNER=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
CMD=(mono "$RUNNER" tests/GalriDor.Tests/bin/Debug/GalriDor.Tests.dll -noshadow -parallel none)
if [ -z "$DISPLAY" ]; then CMD=(xvfb-run -a "${CMD[@]}"); fi
set +e
"${CMD[@]}" | tee tests/GalriDor.Tests/bin/tests.txt
rc=${PIPESTATUS[0]}
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' tests/GalriDor.Tests/bin/tests.txt |
  awk '{t+=$1; e+=$2; f+=$3; s+=$4} END {print t-e-f-s " passed, " f+e " failed, " s " skipped"}'
pkill -f "$(pwd)/tests/GalriDor.Tests/bin/Debug/SqlServer.exe" || true
exit $rc
