#!/bin/bash
# Builds every part and runs all the tests under Mono and Xvfb (README: "Build and test").
set -eo pipefail
cd "$(dirname "$0")/.."
dotnet build -nologo -v q 001_My/src/App.vbproj
for p in stubs/programs/*/*.vbproj; do [ -e "$p" ] && dotnet build -nologo -v q "$p"; done
dotnet build -nologo -v q tests/PontBascule.Tests/PontBascule.Tests.vbproj -o out/tests
cd out/tests
export LANG=fr_FR.UTF-8 MONO_IOMAP=all
set +e
xvfb-run -a mono xunit.console.exe PontBascule.Tests.dll -noappdomain -parallel none | tee ../xunit.log
code=${PIPESTATUS[0]}
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' ../xunit.log | tail -1 |
  while read -r total errors failed skipped; do echo "tests: $((total - failed - skipped)) passed, $((failed + errors)) failed, $skipped skipped"; done
exit $code
