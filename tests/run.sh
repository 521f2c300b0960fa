#!/bin/bash
# Builds every part and runs all the tests under Mono and Xvfb (README: "Build and test").
set -eo pipefail
cd "$(dirname "$0")/.."
dotnet build -nologo -v q My/App.vbproj
dotnet build -nologo -v q tests/PontBascule.Tests/PontBascule.Tests.vbproj -o out/tests
# The stand-in programs go in cheminAPP (the tests' folder), as start.sh puts them beside the exe.
dotnet build -nologo -v q stubs/programs/ConfigurationAlbetix/ConfigurationAlbetix.vbproj -o out/tests
dotnet build -nologo -v q stubs/programs/Capture/Capture.vbproj -o out/capture
cp out/capture/native/Capture.exe out/tests/Capture.exe
cd out/tests
# Mono's Shell starts a program by its full path only: CheminAPP is this folder's.
printf '[Chemin]\r\nCheminAPP=%s\r\n' "$PWD" > CheminAPP.ini
export LANG=fr_FR.UTF-8 MONO_IOMAP=all
set +e
# Into a file, not a pipe: a Capture.exe left running by a failed test would keep a pipe open.
xvfb-run -a mono xunit.console.exe PontBascule.Tests.dll -noappdomain -parallel none > ../xunit.log 2>&1
code=$?
cat ../xunit.log
pkill -f "$PWD/Capture.exe"
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' ../xunit.log | tail -1 |
  while read -r total errors failed skipped; do echo "tests: $((total - failed - skipped)) passed, $((failed + errors)) failed, $skipped skipped"; done
# A test that ends the process (End) leaves no summary: the run has failed.
grep -q "Total: " ../xunit.log || { echo "tests: the run stopped before its summary"; code=1; }
exit $code
