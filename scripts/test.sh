#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, then runs the tests under Mono on Xvfb.
# Prints "N passed, N failed" as its last test line; exits non-zero on a build error or a failed test.
set -eu
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
for p in stubs/*/*.vbproj; do [ -e "$p" ] && dotnet build "$p" -c Release -nologo -v q -clp:NoSummary; done
dotnet build tests/EvmeRel.Tests -nologo -v q -clp:NoSummary
runner=$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48)/xunit.console.exe
out=$(mktemp)
set +e
# Xvfb picks a free display itself and tells its number (no race with other X servers here).
dfile=$(mktemp)
Xvfb -displayfd 3 -screen 0 1280x1024x24 -nolisten tcp 3>"$dfile" >/dev/null 2>&1 &
xvfb=$!
for _ in $(seq 100); do [ -s "$dfile" ] && break; sleep 0.1; done
export DISPLAY=":$(head -1 "$dfile")"
# The run takes about ten minutes; a runner that hangs (even in Mono's crash handler after the last
# test) is killed, and each line is passed on as it comes, so a log shows where a run stopped.
timeout -k 30 1500 mono "$runner" tests/EvmeRel.Tests/bin/Debug/EvmeRel.Tests.dll -noshadow -parallel none -verbose </dev/null 2>&1 | tee "$out" | grep --line-buffered -v "\[STARTING\]\|\[FINISHED\]"
kill "$xvfb" 2>/dev/null; rm -f "$dfile"
set -e
# Counted from the runner's per-test lines: Mono may crash in a finalizer after the last test has
# finished and before the runner's summary, so the summary line is not relied on.
total=$(grep -c '\[FINISHED\]' "$out" || true)
failed=$(grep -c '\[FAIL\]' "$out" || true)
skipped=$(grep -c '\[SKIP\]' "$out" || true)
errors=0
grep -qE '^ +Finished: +EvmeRel.Tests' "$out" || errors=1
rm -f "$out"
echo "$((total - failed - skipped)) passed, $((failed + errors)) failed"
[ "$((failed + errors))" -eq 0 ]
