#!/usr/bin/env bash
# Builds both parts, their tests and the stand-ins, starts the stand-ins on loopback and runs every
# test under Mono (under xvfb-run when there is no display).
set -euo pipefail
cd "$(dirname "$0")"
if [ -z "${DISPLAY:-}" ]; then exec xvfb-run -a -s "-screen 0 1280x1024x24" bash "$0" "$@"; fi
tests=(002_UysFiltreLib/tests/bin/Debug/net48/UysFiltreLib.Tests.dll 001_MailSystem/tests/bin/Debug/net48/MailSystem.Tests.dll)
for t in "${tests[@]}"; do dotnet build -nologo -v q "${t%%/bin/*}"; done
. stubs/services.sh
runner=${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48
status=0
for t in "${tests[@]}"; do
  dir=$(dirname "$t")
  # The runner sits beside the tests, so the program's start folder is the tests' own folder.
  cp "$runner"/xunit.console.exe* "$runner"/xunit.runner.*.dll "$dir"/
  cp stubs/kernel32/libkernel32ini.so "$dir"/
  # Mono reads My.Settings from the running exe's config: the program's own, pointed at the stand-ins.
  if [ -f "$dir/MailSystem.exe.config" ]; then
    cp "$dir/MailSystem.exe.config" "$dir/xunit.console.exe.config"
    point_settings "$dir/xunit.console.exe.config"
  fi
  mono "$dir/xunit.console.exe" "$t" -noshadow -noappdomain 2>&1 | tee "$DATA/xunit.log" || status=1
  sed -n 's/.*Total: \([0-9]*\), Errors: [0-9]*, Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3/p' "$DATA/xunit.log" |
    while read -r total failed skipped; do echo "$((total - failed - skipped)) passed, $failed failed, $skipped skipped"; done
done
exit $status
