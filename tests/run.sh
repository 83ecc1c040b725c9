#!/usr/bin/env bash
# すべてをビルドし、テストを Mono と Xvfb の上で走らせる。最後の行は "N passed, N failed"。
set -u
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
# テストの利用者フォルダ (AppData) は一時フォルダにする
export XDG_CONFIG_HOME=$(mktemp -d)
dotnet build CALMETRO.slnx -v q -nologo || exit 1
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
runner="$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
status=0
for dll in tests/*/bin/Debug/net48/*.Tests.dll; do
    xvfb-run -a mono "$runner" "$dll" -noshadow -parallel none -xml "tests/result-$(basename "$dll" .dll).xml" || status=1
done
python3 - <<'PY'
import glob, xml.etree.ElementTree as ET
p = f = 0
for x in glob.glob("tests/result-*.xml"):
    for a in ET.parse(x).getroot().iter("assembly"):
        p += int(a.get("passed", 0)); f += int(a.get("failed", 0)) + int(a.get("errors", 0))
print(f"{p} passed, {f} failed")
PY
exit $status
