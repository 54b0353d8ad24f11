#!/usr/bin/env bash
# Builds DalmeVel.sln and runs the xunit tests under mono and Xvfb.
# Installs nothing (.ci/run does). Last line printed: "N passed, F failed".
# Exits non-zero when the build fails, a test fails or no test ran.
set -uo pipefail
cd "$(dirname "$0")/.."

# ARTIFACTS=<folder> builds there instead of the projects' bin/obj (side-by-side runs);
# arguments are handed to the runner (e.g. -class DalmeVel.Tests.InicioTests).
CFG="${CFG:-Release}"
if [ -n "${ARTIFACTS:-}" ]; then
    BUILD_OUT=(--artifacts-path "$ARTIFACTS")
    DLL="$ARTIFACTS/bin/DalmeVel.Tests/${CFG,,}/DalmeVel.Tests.dll"
else
    BUILD_OUT=()
    DLL="tests/DalmeVel.Tests/bin/$CFG/net48/DalmeVel.Tests.dll"
fi
LOG="$(mktemp -t dalmevel-tests.XXXXXX)"
trap 'rm -f "$LOG"' EXIT

if ! dotnet build DalmeVel.sln -c "$CFG" "${BUILD_OUT[@]}" -nologo -clp:ErrorsOnly; then
    echo "Build failed."
    echo "0 passed, 0 failed"
    exit 1
fi

PKGS="$(dotnet nuget locals global-packages -l | sed -E 's/^[^:]*:[[:space:]]*//')"
RUNNER="${PKGS%/}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
if [ ! -f "$RUNNER" ]; then
    echo "xunit runner not found: $RUNNER"
    echo "0 passed, 0 failed"
    exit 1
fi

# The tests' stand-in server listens on a free loopback port, written into their config.
PORT="$(python3 -c 'import socket; s=socket.socket(); s.bind(("127.0.0.1", 0)); print(s.getsockname()[1])')"
sed -i -E "s#127\.0\.0\.1:[0-9]+#127.0.0.1:$PORT#g" "$DLL.config"

# -noappdomain: mono can hang for good unloading the tests' AppDomain (its timer thread aborted
# mid-sort); tests/DalmeVel.Tests/Entorno.vb then points the runner's domain at the tests' config.
timeout "${TEST_TIMEOUT:-1800}" \
    xvfb-run -a mono "$RUNNER" "$DLL" -parallel none -noappdomain "$@" 2>&1 | tee "$LOG"
rc=${PIPESTATUS[0]}

# "=== TEST EXECUTION SUMMARY ===" then "   DalmeVel.Tests  Total: N, Errors: E, Failed: F, Skipped: S, Time: ..."
line="$(sed -n '/=== TEST EXECUTION SUMMARY ===/,$p' "$LOG" | grep -E '^[[:space:]]*DalmeVel\.Tests[[:space:]]+Total:' | tail -1)"
num() { printf '%s\n' "$line" | sed -nE "s/.*$1: *([0-9]+).*/\1/p"; }
total="$(num Total)"; errors="$(num Errors)"; failed="$(num Failed)"; skipped="$(num Skipped)"

if [ -z "$total" ]; then
    echo "No test summary from the runner (exit code $rc)."
    echo "0 passed, 0 failed"
    exit 1
fi

passed=$(( total - failed - skipped - errors ))
echo "$passed passed, $failed failed"
if [ "$rc" -ne 0 ] || [ "$failed" -ne 0 ] || [ "$errors" -ne 0 ] || [ "$passed" -le 0 ]; then
    exit 1
fi
exit 0
