#!/usr/bin/env bash
# Builds every part and runs all tests under Mono (with Xvfb when there is no display).
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build All.proj -restore -nologo -v:minimal -m
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
tests=$(find tests -path '*/bin/*' \( -name '*.Tests.dll' -o -name '*.Tests.exe' \) | grep -v '/obj/' | sort)
[ -n "$tests" ] || { echo "no test assemblies found"; exit 1; }
if [ -n "${DISPLAY:-}" ]; then
  mono "$runner" $tests -parallel none -noshadow -noappdomain
else
  xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" $tests -parallel none -noshadow -noappdomain
fi
