#!/bin/bash
# Builds every part, the stand-ins and the tests, then runs all tests one at a time under Xvfb.
set -e
cd "$(dirname "$0")"
dotnet build tests/Tests.vbproj
cd tests/bin/Debug/net48
MONO_IOMAP=all xvfb-run -a mono xunit.console.exe Tests.dll -parallel none -appdomains denied
