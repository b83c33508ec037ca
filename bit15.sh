#!/usr/bin/env bash
# B.I.T. under Mono: "bash bit15.sh start" builds and starts the program, "bash bit15.sh test"
# builds and runs the tests. Both use an Xvfb display where none is set.
set -e
here=$(cd "$(dirname "$0")" && pwd)
export MONO_IOMAP=all MONO_MWF_SCALING=disable FONTCONFIG_FILE="$here/stubs/fonts.conf"
if [ -z "$DISPLAY" ]; then
  # Xvfb picks a free display and writes its number once it takes connections.
  num=$(mktemp)
  Xvfb -displayfd 3 -screen 0 1280x1024x24 -nolisten tcp 3>"$num" >/dev/null 2>&1 &
  # Waits for Xvfb to be gone, so that a next run's server never loses its socket to this one.
  trap "kill $! 2>/dev/null; wait $! 2>/dev/null" EXIT
  for i in $(seq 100); do [ -s "$num" ] && break; sleep 0.1; done
  export DISPLAY=:$(head -n 1 "$num")
  echo "bit15.sh: display $DISPLAY" >&2
fi
case "$1" in
  start)
    dotnet build "$here/src" -nologo -v q
    cd "$here/src/bin/Debug/net48" && mono BIT15.exe ;;
  test)
    dotnet build "$here/tests/BIT15.Tests" -nologo -v q
    runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
    log=$(mktemp)
    cd "$here/tests/BIT15.Tests/bin/Debug/net48"
    mono "$runner" BIT15.Tests.dll -parallel none -noshadow | tee "$log"
    rc=${PIPESTATUS[0]}
    # The plain closing line that CI reads.
    grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*' "$log" | tail -1 |
      awk -F'[:,] *' '{print $2-$4-$6 " passed, " $4+$6 " failed"}'
    exit $rc ;;
  *) echo "usage: bash bit15.sh start|test" >&2; exit 2 ;;
esac
