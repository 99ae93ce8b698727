#!/bin/bash
# Builds every part, then runs each test assembly with xunit's console runner under Mono and Xvfb.
cd "$(dirname "$0")/.." || exit 1
export MONO_IOMAP=all
dotnet build PcBoost.sln -nologo -v q -clp:ErrorsOnly || exit 1
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
rc=0; total=0; failed=0
for t in tests/*/bin/Debug/net48/*.Tests.dll; do
  dir=$(cd "$(dirname "$t")" && pwd)
  # The native stand-in (stubs/native) also lets libgdiplus open backslash paths.
  preload=""; [ -f "$dir/libwinstub.so" ] && preload="$dir/libwinstub.so"
  out=$(xvfb-run -a env LD_PRELOAD="$preload" mono "$runner" "$t" -noshadow 2>&1) || rc=1
  echo "$out"
  line=$(echo "$out" | grep -E 'Total: [0-9]+' | tail -1)
  [ -z "$line" ] && rc=1
  total=$((total + $(echo "$line" | sed -E 's/.*Total: ([0-9]+).*/\1/;t;s/.*/0/')))
  failed=$((failed + $(echo "$line" | sed -E 's/.*Failed: ([0-9]+).*/\1/;t;s/.*/0/') + $(echo "$line" | sed -E 's/.*Errors: ([0-9]+).*/\1/;t;s/.*/0/')))
done
echo "$((total - failed)) passed, $failed failed"
[ "$failed" -eq 0 ] || rc=1
exit $rc
