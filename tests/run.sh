#!/usr/bin/env bash
# Builds the program and its tests, runs the tests under Xvfb and prints "N passed, N failed".
set -u
cd "$(dirname "$0")"
dotnet build -v q -nologo Project1.Tests.vbproj || exit 1
cd bin/Debug/net48 || exit 1
rm -f results.xml
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" Project1.Tests.dll -noshadow -xml results.xml
[ -f results.xml ] || { echo "0 passed, 1 failed"; exit 1; }
passed=$(grep -o '<assembly [^>]*' results.xml | grep -o ' passed="[0-9]*"' | grep -o '[0-9]*')
failed=$(grep -o '<assembly [^>]*' results.xml | grep -o ' failed="[0-9]*"' | grep -o '[0-9]*')
errors=$(grep -o '<assembly [^>]*' results.xml | grep -o ' errors="[0-9]*"' | grep -o '[0-9]*')
failed=$((failed + errors))
echo "${passed} passed, ${failed} failed"
[ "$failed" -eq 0 ] && [ "$passed" -gt 0 ]
