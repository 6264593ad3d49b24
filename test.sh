#!/bin/bash
# Installs what is missing (Debian packages included), builds the program with its stand-ins and
# the tests, and runs the tests under Mono and Xvfb.
set -e
cd "$(dirname "$0")"
need=""
for p in mono-devel libgdiplus xvfb xauth fonts-thai-tlwg; do
    dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
done
if [ -n "$need" ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq --no-install-recommends $need
fi
dotnet build tests/MIRENIX.Tests/MIRENIX.Tests.vbproj -nologo -v q
cd tests/MIRENIX.Tests/bin/Debug/net48
MONO_IOMAP=all xvfb-run -a mono xunit.console.exe MIRENIX.Tests.exe -parallel none -noshadow
