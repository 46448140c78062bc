# Starts what the program needs from stubs/ for a run or the tests; sourced by start.sh and
# tests/run.sh, and stops it all when that script exits. Xvfb where there is no DISPLAY,
# stubs/amazon (the shop, its ECS service and the update site) as http_proxy on 127.0.0.1 with
# the data file $AMABAN_STUB_DATA, the SMTP sink on 127.0.0.1:25 (its output to $SMTP_LOG),
# windir for the default sound file, and MONO_IOMAP for the program's "\" paths.
stubs=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
pids=()
trap 'kill "${pids[@]}" 2>/dev/null; wait 2>/dev/null' EXIT
if [ -z "${DISPLAY:-}" ]; then
  displayfile=$(mktemp)
  Xvfb -displayfd 3 -screen 0 1280x800x24 3>"$displayfile" >/dev/null 2>&1 & pids+=($!)
  for _ in $(seq 100); do [ -s "$displayfile" ] && break; sleep 0.1; done
  export DISPLAY=:$(cat "$displayfile")
  rm -f "$displayfile"
fi
export LANG=C.UTF-8 MONO_IOMAP=all windir="$stubs/windows" PYTHONUNBUFFERED=1 PYTHONIOENCODING=utf-8
port=${AMABAN_STUB_PORT:-18080}
if [ -n "${AMAZON_LOG:-}" ]; then exec 6>"$AMAZON_LOG"; else exec 6>&1; fi
if [ -n "${SMTP_LOG:-}" ]; then exec 7>"$SMTP_LOG"; else exec 7>&1; fi
mono "$stubs/amazon/bin/Debug/net48/amazon.exe" "$port" "$AMABAN_STUB_DATA" >&6 2>&1 & pids+=($!)
/usr/bin/python3 -m aiosmtpd -n -l 127.0.0.1:25 >&7 2>&1 & pids+=($!)
export http_proxy=http://127.0.0.1:$port
for _ in $(seq 100); do
  (exec 3<>/dev/tcp/127.0.0.1/$port && exec 4<>/dev/tcp/127.0.0.1/25) 2>/dev/null && break
  sleep 0.1
done
