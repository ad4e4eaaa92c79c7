#!/usr/bin/env bash
# Builds the program, the stand-ins and the tests, runs the tests under Mono and prints "N passed, N failed".
# Run it under an X server (xvfb-run -a bash tests/run.sh): the pages are real Windows Forms.
set -u
cd "$(dirname "$0")/.."
dotnet build stubs/Instrument/Instrument.vbproj -nologo -v q && dotnet build tests/RalvoTra.Tests/RalvoTra.Tests.vbproj -nologo -v q || exit 1
export MONO_IOMAP=all MONO_CONFIG="$(bash stubs/start.sh --config-only)"
# The program keeps settings in the Mono registry under HOME and its database under /usr/share.
export NUGET_PACKAGES="${NUGET_PACKAGES:-$HOME/.nuget/packages}" DOTNET_CLI_HOME="$HOME" HOME="$(mktemp -d)"
rm -rf "/usr/share/Renriren/Detectors PC" "/etc/mono/registry/LocalMachine/software/zalrinex"
out=$(mktemp)
dotnet test tests/RalvoTra.Tests/RalvoTra.Tests.vbproj --no-build -nologo 2>&1 | tee "$out"; rc=${PIPESTATUS[0]}
line=$(grep -E '(Passed|Failed)!  - Failed:' "$out" | tail -1)
p=$(echo "$line" | grep -oP 'Passed:\s+\K[0-9]+'); f=$(echo "$line" | grep -oP 'Failed:\s+\K[0-9]+')
echo "${p:-0} passed, ${f:-0} failed"
[ "${p:-0}" -gt 0 ] || exit 1
exit $rc
