#!/bin/bash
# Starts one program as installed: ./run.sh NAME [ARGUMENT...], NAME one of turbo06b turbo04
# default1 turbo05 Contract turbo06 dravevia, or chain (the whole run from turbo04). Builds if
# needed and lays out the run folder run/, which stands in for C:\turbo007 and c:\turbo (see
# README), with HOME there for the registry.
set -e
root=$(cd "$(dirname "$0")" && pwd)
run=$root/run
dotnet build "$root/turbo.slnx" -nologo -v q >/dev/null
mkdir -p "$run/c:/turbo007" "$run/C:/turbo007"
for f in "$root"/data/*; do
  cp "$f" "$run/c:\\turbo007\\${f##*/}"
  cp "$f" "$run/C:\\turbo007\\${f##*/}"
done
for bin in "$root"/0*/src/bin/Debug/net48; do
  [ -d "$bin" ] || continue
  # Shell("C:\turbo007\X.exe") under Mono starts the literal name, which must be executable,
  # and only when the real path C:/turbo007/X.exe exists too; File.Exists looks at the literal name.
  for exe in "$bin"/*.exe; do
    cp "$exe" "$run/c:\\turbo007\\${exe##*/}"
    cp "$exe" "$run/C:\\turbo007\\${exe##*/}"
  done
  for dir in "$run" "$run/c:/turbo007" "$run/C:/turbo007"; do
    cp "$bin"/*.exe "$bin"/*.dll "$dir/" 2>/dev/null || true
  done
done
chmod +x "$run"/*.exe
# The browser stand-in, found by Process.Start("IExplore.exe") in the current folder.
cp "$root/stubs/IExplore/bin/Debug/net48/IExplore.exe" "$run/"
cd "$run"
export HOME=$run
# ./run.sh chain: the whole run. turbo04 gets a Winner slip made by turbo06's tests' generator
# (the scanner model that the install sets is stored first) and starts turbo06, which starts
# dravevia.
if [ "$1" = chain ]; then
  dotnet build "$root/tests/vb/turbo06/Turbo06Tests.vbproj" -nologo -v q >/dev/null
  key=.mono/registry/CurrentUser/software/pritanex/007_001
  mkdir -p $key
  [ -f $key/values.xml ] || echo '<values></values>' > $key/values.xml
  grep -q '"Scaner"' $key/values.xml || sed -i 's#</values>#<value name="Scaner" type="string">CanoScan LiDE 200</value></values>#' $key/values.xml
  mono "$root/tests/vb/turbo06/bin/Debug/net48/Turbo06Tests.exe" page 'c:\turbo\bmp\page.bmp' winner
  set -- turbo04 'c:\turbo\bmp\page.bmp'
fi
# On a display of one's own (DISPLAY set) the window can be looked at; else a new Xvfb.
if [ -n "$DISPLAY" ]; then exec mono "c:/turbo007/$1.exe" "${@:2}"; fi
exec xvfb-run -a -s "-screen 0 1280x1024x24 -noreset" mono "c:/turbo007/$1.exe" "${@:2}"
