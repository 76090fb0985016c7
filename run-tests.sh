#!/usr/bin/env bash
# Builds everything (GenePro.sln) and runs every test project under tests/ with xunit's console
# runner on Mono, inside a virtual X display with a window manager (forms need one).
# Closes with the runner's totals as "N passed, N failed".
set -u
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build GenePro.sln -c Release -nologo -v:q || exit 1
# The manual server's stand-in: hosts entry and trusted certificate (as root).
bash stubs/ManualServer/setup.sh || exit 1
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
dlls=$(ls tests/*/bin/Release/net48/*.Tests.dll | tr "\n" " ")
log=$(mktemp)
xvfb-run -a -s "-screen 0 1280x1024x24" sh -c "openbox >/dev/null 2>&1 & sleep 1; mono '$runner' $dlls -noappdomain -parallel none" 2>&1 | tee "$log"
rc=${PIPESTATUS[0]}
total=0; bad=0; skipped=0
while read -r t e f s; do
  total=$((total + t)); bad=$((bad + e + f)); skipped=$((skipped + s))
done < <(sed -n 's/.*Total: *\([0-9]*\), Errors: *\([0-9]*\), Failed: *\([0-9]*\), Skipped: *\([0-9]*\).*/\1 \2 \3 \4/p' "$log")
rm -f "$log"
echo "$((total - bad - skipped)) passed, $bad failed, $skipped skipped"
[ "$rc" -eq 0 ] && [ "$bad" -eq 0 ] && [ "$total" -gt 0 ]
