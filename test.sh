#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, and runs the tests under Mono (on $DISPLAY,
# or on a new Xvfb display when none is set). Mono's registry (GetSetting/SaveSetting) goes to a
# fresh home folder, so the tests leave the user's settings alone.
set -eu -o pipefail
cd "$(dirname "$0")"
export LANG=ja_JP.UTF-8 MONO_IOMAP=all FONTCONFIG_FILE="$PWD/fonts.conf"
# pipefail: a failed build fails the script (grep only keeps the output short)
dotnet build stubs/SqlServer/SqlServer.vbproj -v q -nologo | { grep -E "error|rror\(s\)" || true; }
dotnet build tests/Deliclient.Tests.vbproj -v q -nologo | { grep -E "error|rror\(s\)" || true; }
test -f tests/bin/Debug/net48/Deliclient.Tests.dll
RUNNER="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"

pgrep -x cupsd >/dev/null || { service cups start >/dev/null 2>&1 || cupsd || true; sleep 1; }
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd || true
lpadmin -d PDF || true
if [ -z "${DISPLAY:-}" ]; then
  # Xvfb writes its display number once it takes connections.
  dfile=$(mktemp)
  Xvfb -displayfd 3 -screen 0 1280x1024x24 3>"$dfile" >/dev/null 2>&1 &
  XVFB=$!
  trap 'kill $XVFB' EXIT
  for i in $(seq 100); do [ -s "$dfile" ] && break; sleep 0.1; done
  export DISPLAY=:$(cat "$dfile")
fi
export HOME=$(mktemp -d)
set +e
mono "$RUNNER" tests/bin/Debug/net48/Deliclient.Tests.dll -parallel none -noshadow -json "$@" > "$HOME/out.txt"
# The runner's JSON messages are the result: Mono's WinForms may time out unloading the test
# domain after the run, which can cost the runner's own summary and exit code.
grep -E '"message":"test(Failed|Skipped)"|errorMessages' "$HOME/out.txt" || true
started=$(grep -c '"message":"testCollectionStarting"' "$HOME/out.txt")
finished=$(grep -c '"message":"testCollectionFinished"' "$HOME/out.txt")
passed=$(grep -c '"message":"testPassed"' "$HOME/out.txt")
failed=$(grep -c '"message":"testFailed"' "$HOME/out.txt")
skipped=$(grep -c '"message":"testSkipped"' "$HOME/out.txt")
echo "$passed passed, $failed failed, $skipped skipped"
[ "$started" -gt 0 ] && [ "$started" -eq "$finished" ] && [ "$passed" -gt 0 ] && [ "$failed" -eq 0 ]
