#!/usr/bin/env bash
# Builds every part and runs the tests under a virtual display (xvfb-run) with Mono.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build PictureViewerDemo.slnx
cd WindowsApplication1.Tests/bin/Debug/net48
MONO_IOMAP=all xvfb-run -a mono xunit.console.exe WindowsApplication1.Tests.dll -noappdomain -parallel none | tee /tmp/picture-viewer-tests.log
# The plain closing line: "N passed, N failed".
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' /tmp/picture-viewer-tests.log |
    awk '{ printf "%d passed, %d failed\n", $1 - $2 - $3 - $4, $2 + $3; exit ($2 + $3 > 0) }'
