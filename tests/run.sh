#!/bin/bash
# Builds every part, then runs each test assembly with xunit's console runner under Mono and Xvfb.
cd "$(dirname "$0")/.." || exit 1
export MONO_IOMAP=all
# Mono's WebBrowser takes the engine stand-in (stubs/WebBrowserEngine).
export MONO_BROWSER_ENGINE=webkit
dotnet build PcBoost.sln -nologo -v q -clp:ErrorsOnly || exit 1
# The background monitor stand-in measures this machine once, as PC Boost expects to find it.
mono stubs/Monitor/bin/Debug/net48/Monitor.exe || exit 1
# The update host stand-in, reached as the HTTP proxy.
python3 stubs/updateserver/server.py 8765 & server=$!
trap 'kill $server 2>/dev/null' EXIT
export http_proxy=http://127.0.0.1:8765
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
