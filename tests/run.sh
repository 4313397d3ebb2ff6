#!/usr/bin/env bash
# Builds everything, then runs the tests under Xvfb, each test in a process of its own with
# its own server stand-in and its own user folders (its own home too: Mono's file dialog keeps its
# last folder there): the program keeps its state in globals and in the user's settings, as a
# desktop program does. Closes on the counts.
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build RenriLia.sln || exit 1
passed=0; failed=0
# A test that fails is run once more: the windows load their lists in the background, so a few
# steps wait on timing that a loaded machine can stretch.
run_test() {
    home=$(mktemp -d)
    out=$(HOME="$home" XDG_DATA_HOME="$home/data" XDG_CONFIG_HOME="$home/config" timeout 900 xvfb-run -a dotnet test \
          tests/RenriLia.Tests/RenriLia.Tests.vbproj --no-build --filter "FullyQualifiedName=RenriLia.Tests.$1" 2>&1)
    rm -rf "$home"
    echo "$out" | grep -v ": warning "
    p=$(echo "$out" | sed -n 's/.*Passed: *\([0-9]*\),.*/\1/p' | tail -n 1)
    f=$(echo "$out" | sed -n 's/.*Failed: *\([0-9]*\),.*/\1/p' | tail -n 1)
    [ -n "$p$f" ] || f=1
}
# Each test runs in a process of its own: windows a test leaves behind keep their timers and
# background workers busy, which slows the tests after it in the same process.
for file in tests/RenriLia.Tests/*.vb; do
    cls=$(sed -n 's/^Public Class \([A-Za-z]*Tests\)\s*$/\1/p' "$file")
    [ -n "$cls" ] || continue
    for name in $(grep -A1 '<Fact>' "$file" | sed -n 's/^ *Public Sub \([A-Za-z]*\)().*/\1/p'); do
        run_test "$cls.$name"
        if [ "${f:-0}" -gt 0 ]; then echo "$cls.$name failed; running it once more"; run_test "$cls.$name"; fi
        passed=$((passed + ${p:-0})); failed=$((failed + ${f:-0}))
    done
done
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ] && [ "$passed" -gt 0 ]
