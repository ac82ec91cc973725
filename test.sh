#!/usr/bin/env bash
# Builds both parts, the example included, and runs all their tests under Mono (the editor's in Xvfb).
set -uo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
for project in 001_PES2010ScoreboardEditor/tests/PES2010ScoreboardEditor.Tests.vbproj \
               002_ZLIBTOOLLib/tests/ZLIBTOOLLib.Tests.csproj 002_ZLIBTOOLLib/example/ZlibToolExample.csproj; do
  dotnet build "$project" -c Release --nologo -v quiet || exit 1
done
log=$(mktemp)
status=0
xvfb-run -a mono 001_PES2010ScoreboardEditor/tests/bin/Release/net48/PES2010ScoreboardEditor.Tests.exe -nocolor | tee "$log" || status=1
mono 002_ZLIBTOOLLib/tests/bin/Release/net48/ZLIBTOOLLib.Tests.exe -nocolor | tee -a "$log" || status=1
# One closing line for both runs, from xunit's summaries.
awk '/Total: / { for (i = 1; i <= NF; i++) { n = $(i + 1) + 0; if ($i == "Total:") t += n; if ($i == "Errors:" || $i == "Failed:") f += n; if ($i == "Skipped:" || $i == "Run:") s += n } }
     END { print t - f - s " passed, " f " failed" }' "$log"
rm -f "$log"
exit $status
