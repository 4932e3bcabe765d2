#!/usr/bin/env bash
# Builds every project of All.slnx and runs every test project under Mono (inside Xvfb when no
# display is set). Ends with the line "N passed, N failed"; exits non-zero when a step fails.
set -euo pipefail
cd "$(dirname "$0")"
if [ -z "${DISPLAY:-}" ] && [ -z "${BUILD_SH_IN_XVFB:-}" ]; then
  export BUILD_SH_IN_XVFB=1
  exec xvfb-run -a -s "-screen 0 1280x1024x24" bash "$0" "$@"
fi
export MONO_IOMAP=all
dotnet build All.slnx -c Release -nologo -v q -nodeReuse:false
# No build server may end while the tests run: 004's keyboard names every running process.
dotnet build-server shutdown >/dev/null
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
results=$(mktemp -d)
status=0
for dll in */tests/bin/Release/net48/*.Tests.dll; do
  mono "$runner" "$dll" -parallel none -xml "$results/$(basename "$dll").xml" || status=1
done
passed=0; failed=0
for xml in "$results"/*.xml; do
  passed=$((passed + $(grep -o '<assembly [^>]*' "$xml" | sed -n 's/.* passed="\([0-9]*\)".*/\1/p')))
  failed=$((failed + $(grep -o '<assembly [^>]*' "$xml" | sed -n 's/.* failed="\([0-9]*\)".*/\1/p')))
done
echo "$passed passed, $failed failed"
exit $status
