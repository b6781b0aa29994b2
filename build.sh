#!/usr/bin/env bash
# Builds every part into out/ (TaldaTro.exe, Copier.exe, Help Desk/Help.exe, stubs/) and runs all
# tests under Mono in a virtual X display.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build TaldaTro.slnx -nologo -v quiet
export MONO_IOMAP=all PATH="$PWD/stubs/bin:$PATH"
cd tests/bin
# The tests keep their settings and My Documents in a home of their own, new on every run.
HOME=$(mktemp -d) xvfb-run -a -s "-screen 0 1280x1024x24" mono xunit.console.exe Tests.exe -parallel none -noshadow | tee /tmp/taldatro-tests.log
awk '/Tests +Total:/ { gsub(",", ""); print $3 - $5 - $7 - $9 " passed, " $5 + $7 " failed" }' /tmp/taldatro-tests.log
