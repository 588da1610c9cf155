#!/bin/bash
# Builds both programs and the tests, starts the stand-ins and runs the tests under Xvfb.
set -e
cd "$(dirname "$0")/.."
for p in 001_EvviVex/src/EvviVex.vbproj 002_Update/src/Update.vbproj tests/EvviVex.Tests/EvviVex.Tests.vbproj; do
  dotnet build "$p" -nologo -v q -clp:ErrorsOnly
done
bash stubs/start.sh
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
set +e
MONO_IOMAP=all timeout 1800 xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" \
  tests/EvviVex.Tests/bin/Debug/net48/EvviVex.Tests.dll -parallel none -noshadow "$@" | tee /tmp/evvivex-tests.log
rc=${PIPESTATUS[0]}
awk '/=== TEST EXECUTION SUMMARY ===/{s=1} s&&/Total:/{gsub(",","");for(i=1;i<=NF;i++){if($i=="Total:")t=$(i+1);if($i=="Failed:")f=$(i+1);if($i=="Errors:")e=$(i+1)}} END{printf "%d passed, %d failed\n", t-f-e, f+e}' /tmp/evvivex-tests.log
exit $rc
