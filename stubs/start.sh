#!/bin/bash
# Runs RalvoTra under Mono against stand-ins for the instrument (a device): stubs/Instrument, one
# Modbus RTU slave on a pseudo-terminal per stand-in. Also makes the MONO_CONFIG file that lets Mono
# 6.8's SerialPort open a pseudo-terminal (MonoPosixHelper's set_signal mapped to libc tcdrain).
#
#   stubs/start.sh                    one IRmax at address 1 on /dev/ttyUSB0, then the program
#   stubs/start.sh -i "OPTIONS" ...   one stand-in per -i instead, e.g. -i "--type ZALRINEX --address 2 --link 1"
#                                     (options: mono stubs/Instrument/bin/Debug/net48/Instrument.exe --help)
#   stubs/start.sh --no-program ...   only the stand-ins, until Ctrl-C or SIGTERM
#   stubs/start.sh --config-only      make the MONO_CONFIG file and print its path
# MONO_CONFIG_FILE names the file to make (default: stubs/obj/mono.config, which git ignores).
set -e
here=$(cd "$(dirname "$0")" && pwd)
repo=$(dirname "$here")
cfg=${MONO_CONFIG_FILE:-$here/obj/mono.config}
exe=$here/Instrument/bin/Debug/net48/Instrument.exe
app=$repo/src/bin/Debug/net48/RalvoTra.exe

make_config() {   # Mono's config with one MonoPosixHelper dllmap listing every export
  local lib=/usr/lib/libMonoPosixHelper.so
  mkdir -p "$(dirname "$cfg")"
  { sed '/dll="MonoPosixHelper"/,$d' /etc/mono/config
    echo '<dllmap dll="MonoPosixHelper">'
    nm -D --defined-only "$lib" | awk -v lib="$lib" '$2=="T" && $3!="set_signal" {print "<dllentry dll=\"" lib "\" name=\"" $3 "\" target=\"" $3 "\"/>"}'
    echo '<dllentry dll="libc.so.6" name="set_signal" target="tcdrain"/>'
    echo '</dllmap>'
    sed '1,/dll="MonoPosixHelper"/d' /etc/mono/config
  } > "$cfg.$$"
  mv "$cfg.$$" "$cfg"
}

sets=() program=1
while [ $# -gt 0 ]; do
  case $1 in
    --config-only) make_config; echo "$cfg"; exit 0 ;;
    --no-program) program= ;;
    -i) sets+=("$2"); shift ;;
    *) sed -n '2,11s/^# \{0,1\}//p' "$0"; exit 2 ;;
  esac
  shift
done
[ ${#sets[@]} -gt 0 ] || sets=("")
make_config; mkdir -p "$here/obj"
[ -f "$exe" ] && { [ -z "$program" ] || [ -f "$app" ]; } || dotnet build "$here/Instrument/Instrument.vbproj" -v q -nologo

pids=() logs=()
stop() {
  for p in "${pids[@]}"; do kill "$p" 2>/dev/null || true; done
  wait "${pids[@]}" 2>/dev/null || true
  for l in "${logs[@]}"; do   # a stand-in that died without removing its link
    link=$(sed -n 's/.* on \(.*\) -> .*/\1/p' "$l")
    [ -z "$link" ] || [ ! -L "$link" ] || rm -f "$link"
  done
}
trap stop EXIT
trap 'exit 130' INT TERM
for opts in "${sets[@]}"; do
  log=$here/obj/instrument${#pids[@]}.log
  mono "$exe" $opts > "$log" 2>&1 &
  pids+=($!) logs+=("$log")
  until grep -q ready "$log"; do
    kill -0 "${pids[-1]}" 2>/dev/null || { cat "$log" >&2; exit 1; }
    sleep 0.1
  done
  cat "$log"
done

if [ -n "$program" ]; then
  cd "$repo" && MONO_IOMAP=all MONO_CONFIG="$cfg" mono src/bin/Debug/net48/RalvoTra.exe
else
  wait
fi
