#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, starts the stand-ins and runs the tests under
# Mono; the last line says how many passed and failed.
set -eo pipefail
root=$(cd "$(dirname "$0")/.." && pwd)
dotnet build "$root/stubs/amazon" -nologo -v q
dotnet build "$root/tests" -nologo -v q
work=$(mktemp -d)
export AMABAN_STUB_DATA=$work/shop.txt SMTP_LOG=$work/smtp.log AMAZON_LOG=$work/amazon.log AMABAN_STUB_PORT=18081
cp "$root/stubs/amazon/data.txt" "$AMABAN_STUB_DATA"
. "$root/stubs/up.sh"
cd "$root/tests/bin/Debug/net48"
status=0
mono nethomeipralsanixamaban.Tests.exe nethomeipralsanixamaban.Tests.exe -noshadow -noappdomain -parallel none -xml "$work/results.xml" "$@" || status=$?
python3 - "$work/results.xml" <<'PY' || true
import sys, xml.etree.ElementTree as ET
a = ET.parse(sys.argv[1]).getroot().find('assembly')
print(f"xunit: {a.get('passed')} passed, {a.get('failed')} failed, {a.get('skipped')} skipped")
PY
exit $status
