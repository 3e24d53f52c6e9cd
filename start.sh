#!/usr/bin/env bash
# Installs what this machine lacks, builds RecipeToGo and its stand-ins, then starts the program
# against them: `bash start.sh`. `bash start.sh test` builds and runs the tests instead.
set -euo pipefail
cd "$(dirname "$0")"
here=$PWD
need=()
for p in mono-complete xvfb libgdiplus cups printer-driver-cups-pdf python3-aiosmtpd xdotool poppler-utils; do
  dpkg -s "$p" >/dev/null 2>&1 || need+=("$p")
done
if [ ${#need[@]} -gt 0 ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null
fi
export MONO_IOMAP=all
dotnet build stubs/SqlServerStub.vbproj -c Release -nologo -v q
dotnet build src/RecipeToGo1.vbproj -nologo -v q

# The printer stand-in: CUPS with a PDF printer; printed pages land in ~/PDF.
pgrep -x cupsd >/dev/null || cupsd
for _ in $(seq 50); do lpstat -r >/dev/null 2>&1 && break; sleep 0.2; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpoptions -d PDF >/dev/null
# The web browser stand-in (stubs/http:/…, named after the address it stands for) comes first on PATH.
export PATH="$here/stubs:$PATH"
pids=()
trap 'kill ${pids[@]+"${pids[@]}"} 2>/dev/null || true' EXIT
if [ -z "${DISPLAY:-}" ]; then
  n=90; while [ -e /tmp/.X11-unix/X$n ] || [ -e /tmp/.X$n-lock ]; do n=$((n + 1)); done
  export DISPLAY=:$n
  Xvfb "$DISPLAY" -screen 0 1280x1024x24 >/dev/null 2>&1 & pids+=($!)
  sleep 1
fi

if [ "${1:-}" = test ]; then
  dotnet build tests/RecipeToGo1.Tests/RecipeToGo1.Tests.vbproj -nologo -v q
  nunit="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/nunit.consolerunner/3.16.3/tools/nunit3-console.exe"
  set +e
  # A stuck run (a dialog left open, a deadlock) ends after ten minutes, with its whole process group.
  timeout -k 10 600 mono "$nunit" tests/RecipeToGo1.Tests/bin/Debug/net48/RecipeToGo1.Tests.dll --inprocess --workers=0 --noresult | tee /tmp/rtg-tests.log
  rc=${PIPESTATUS[0]}
  if [ "$rc" = 124 ] || [ "$rc" = 137 ]; then echo "The tests timed out after 600 s."; fi
  sed -n 's/.*Test Count: [0-9]*, Passed: \([0-9]*\), Failed: \([0-9]*\).*/\1 passed, \2 failed/p' /tmp/rtg-tests.log
  exit "$rc"
fi

# The SQL Server stand-in on its database (kept between runs), and an SMTP server that prints each mail.
dotnet stubs/bin/Release/net10.0/SqlServerStub.dll 14330 "$here/RecipeToGo.db" "$here/src/RecipeToGo.sql" & pids+=($!)
/usr/bin/python3 -m aiosmtpd -n -l 127.0.0.1:2526 & pids+=($!)
sleep 2
cd src/bin/Debug/net48
mono RecipeToGo1.exe
