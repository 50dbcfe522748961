#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests with Mono under Xvfb, with the stand-ins
# for the sound device and the speech voice (see README.md).
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/MathsTestForKids.Tests.vbproj -nologo -v q || exit 1
export ALSA_CONFIG_PATH="$PWD/stubs/asound.conf" MONO_IOMAP=all
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
log=$(mktemp)
timeout 1800 xvfb-run -a mono "$runner" tests/bin/Debug/net48/MathsTestForKids.Tests.dll -parallel none -noshadow 2>&1 \
    | grep -v "gdip_\|^$\|X locale" | tee "$log"
code=${PIPESTATUS[0]}
summary=$(grep -o "Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*" "$log" | tail -1)
read -r total errors failed skipped <<<"$(echo "$summary" | tr -dc '0-9 ' | tr -s ' ')"
echo "$((${total:-0} - ${errors:-0} - ${failed:-0} - ${skipped:-0})) passed, $((${errors:-0} + ${failed:-0})) failed"
rm -f "$log"
exit "$code"
