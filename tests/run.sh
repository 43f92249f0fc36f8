#!/usr/bin/env bash
# The test command: installs and starts what is missing (through stubs/start.sh), builds, and runs
# the tests under Xvfb against MariaDB and the stand-ins; ends with "N passed, N failed".
set -uo pipefail
root=$(cd "$(dirname "$0")/.." && pwd)
dotnet build "$root/tests/AttendanceRFIDSMS.Tests.vbproj" -v q -nologo || exit 1
mkdir -p "$root/run"
# The runner sits beside the program so that Application.StartupPath holds CrystalReport1.rpt, as it does for the program.
cp ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/* "$root/tests/bin/Debug/"
runner="$root/tests/bin/Debug/xunit.console.exe"
run_tests() {
  bash "$root/stubs/start.sh" --exec xvfb-run -a -e "$root/run/xvfb.log" -s "-screen 0 1366x768x24" \
    mono "$runner" "$root/tests/bin/Debug/AttendanceRFIDSMS.Tests.dll" -parallel none -noappdomain "$@" | tee "$root/run/tests.log"
}
run_tests "$@"
# Now and then Mono cannot open the display that xvfb-run hands over (cause not found; Xvfb's own
# messages go to run/xvfb.log); the tests then start once more.
grep -q "Could not open display" "$root/run/tests.log" && run_tests "$@"
summary=$(grep -o "Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*" "$root/run/tests.log" | tail -1)
read -r total errors failed skipped <<<"$(echo "$summary" | tr -dc '0-9 ' | tr -s ' ')"
echo "$((${total:-0} - ${errors:-0} - ${failed:-0} - ${skipped:-0})) passed, $((${failed:-0} + ${errors:-0})) failed"
# Mono may end with a finalizer's error after the summary, so the summary decides.
[ -n "$summary" ] && [ "$((${failed:-1} + ${errors:-1}))" -eq 0 ]
