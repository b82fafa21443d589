#!/bin/bash
# Builds all parts and runs the tests under Xvfb, in a fresh temporary folder, with a fresh HOME
# for each test project (the registry lives under $HOME/.mono/registry). Xvfb does not reset when
# its last client leaves: a program started just then could not open the display.
set -e
root=$(cd "$(dirname "$0")" && pwd)
dotnet build "$root/turbo.slnx" -nologo -v q
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
tmp=$(mktemp -d)
cd "$tmp"
status=0
for t in $(find "$root/tests" -path "*/bin/Debug/net48/*Tests.exe"); do
  home=$(mktemp -d -p "$tmp")
  # Into a file, not a pipe: a server that a test started and a crash left running keeps a pipe open.
  HOME=$home xvfb-run -a -s "-screen 0 1280x1024x24 -noreset" mono "$runner" "$t" -parallel none -noshadow > "$tmp/one.txt" 2>&1 || status=1
  tee -a "$tmp/out.txt" < "$tmp/one.txt"
done
grep -o "Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*" "$tmp/out.txt" | tr -dc '0-9,\n' |
  awk -F, '{ t += $1; e += $2; f += $3; s += $4 } END { print t - e - f - s " passed, " e + f " failed, " s " skipped" }'
exit $status
