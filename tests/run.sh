#!/usr/bin/env bash
# すべての部分をビルドし、テストを mono と Xvfb の下で (起動と同じフォント設定で) 実行する
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/Tests.vbproj -nologo -v q -clp:ErrorsOnly || exit 1
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
out=$(mktemp)
FONTCONFIG_FILE=$PWD/001_DoubleEndlessMethodCarrierSakudo/src/fonts.conf MONO_IOMAP=all timeout 1800 xvfb-run -a mono "$runner" tests/bin/Debug/Tests.dll -noappdomain -parallel none 2>&1 | tee "$out"
rc=${PIPESTATUS[0]}
# xunit の集計行から "N passed, N failed" を出す
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' "$out" | tail -1 |
  while read -r t e f s; do echo "$((t - f - s)) passed, $((f + e)) failed"; done
rm -f "$out"
exit "$rc"
