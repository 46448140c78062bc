#!/usr/bin/env bash
# Builds the program and starts it with what it needs from stubs/ (see README.md). The program's
# folder is its working folder: amaban.ini, the order pages and browserTest.htm are there.
set -eo pipefail
root=$(cd "$(dirname "$0")" && pwd)
dotnet build "$root/stubs/amazon" -nologo -v q
dotnet build "$root/src" -nologo -v q
program="$root/src/bin/Debug/net48"
export AMABAN_STUB_DATA=${AMABAN_STUB_DATA:-$program/shop.txt}
[ -f "$AMABAN_STUB_DATA" ] || cp "$root/stubs/amazon/data.txt" "$AMABAN_STUB_DATA"
. "$root/stubs/up.sh"
cd "$program"
mono nethomeipralsanixamaban.exe
