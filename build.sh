#!/usr/bin/env bash
# Builds every part into out/ (TaldaTro.exe, Copier.exe, Help Desk/Help.exe, stubs/) and runs all
# tests under Mono in a virtual X display.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build TaldaTro.slnx -nologo -v quiet
# The registry stand-in writes this machine's programs into Mono's registry (stubs/OpenWithRegistry).
mono out/stubs/OpenWithRegistry.exe
export MONO_IOMAP=all PATH="$PWD/stubs/bin:$PATH"
log=/tmp/taldatro-tests.log
: > "$log"
failed=0
# Each test class runs in a process of its own: Mono's Windows Forms does not bear many windows on
# many threads of one process. Its settings and My Documents are in a home of its own, new each time.
# The display is not reset when its last client leaves: a test that ends a TaldaTro process of its
# own could otherwise leave the next window unable to open it.
for class in $(sed -n 's/^Public Class \([A-Za-z]*\).*/\1/p' tests/*.vb); do
  (cd tests/bin && HOME=$(mktemp -d) xvfb-run -a -s "-screen 0 1280x1024x24 -noreset" \
    mono xunit.console.exe Tests.exe -class "Tests.$class" -parallel none -noshadow) | tee -a "$log" || failed=1
done
awk '/Tests +Total:/ { gsub(",", ""); t += $3; f += $5 + $7; s += $9 } END { print t - f - s " passed, " f " failed" }' "$log"
exit "$failed"
