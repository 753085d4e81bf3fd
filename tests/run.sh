#!/usr/bin/env bash
# Builds the program and runs all tests (LANG=ja_JP.UTF-8, DISPLAY on an X server, as .ci/run sets).
set -uo pipefail
cd "$(dirname "$0")"
rm -rf results
dotnet test part.Tests.vbproj --logger "trx;LogFileName=r.trx" --results-directory results "$@"
rc=$?
python3 - <<'PY'
import glob, re
for f in glob.glob("results/*.trx"):
    t = open(f, encoding="utf-8-sig").read()
    m = re.search(r'<Counters [^>]*total="(\d+)"[^>]*passed="(\d+)"[^>]*failed="(\d+)"', t)
    if m:
        print(f"{m.group(2)} passed, {m.group(3)} failed")
PY
exit $rc
