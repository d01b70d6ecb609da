#!/usr/bin/env bash
# Starts a program of the suite under Mono, from an installation folder laid out as the programs
# expect it on Windows:
#   <install>/Exe          every built program (.exe, .exe.config), CrystalDecisions.dll,
#                          Mono.Data.Sqlite.dll, the native stand-ins (libkernel32.so for the INI
#                          functions, libRockey4ND.so for the USB key), the INI files, 郵便番号.dat
#   <install>/Data/<yyyyMM>/鍼フォニー.dat   this month's database, made from setup/schema.sql
#                          when there is none
#   <install>/Reports, PlaceData, SysRestore (Z_システム復元 and what it needs),
#   <install>/Printed      where the Crystal Reports stand-in writes what is printed
# and the registry value HKLM\SOFTWARE\FOREST\鍼フォニー.net ApplicationPath = <install>, in Mono's
# file registry under MONO_REGISTRY_PATH.
# INI files, 郵便番号.dat and databases already there are kept, so settings and data survive.
#
# Usage:  ./start.sh [exe name]          default: 鍼フォニー (the main menu)
#         e.g. ./start.sh E_日計入力      (needs a display: DISPLAY, or run it under xvfb-run)
# Environment: INSTALL_DIR (default <repo>/install), MONO_REGISTRY_PATH (default
#              <install>/registry), BUILD=1 to build even when the programs look current.
set -euo pipefail

REPO="$(cd "$(dirname "$0")" && pwd)"
EXE_NAME="${1:-鍼フォニー}"
INSTALL="${INSTALL_DIR:-$REPO/install}"
mkdir -p "$INSTALL"
INSTALL="$(cd "$INSTALL" && pwd)"
BUILT="$REPO/build/Exe"

say() { echo "start.sh: $*" >&2; }

# Installs Debian packages that are missing (as root, or through sudo).
need_packages() {
  local sudo=""
  [ "$(id -u)" -eq 0 ] || sudo="sudo"
  say "installing $*"
  $sudo apt-get update -q >/dev/null && DEBIAN_FRONTEND=noninteractive $sudo apt-get install -y -q "$@" >/dev/null
}

# Sets key=value in [section] of a UTF-8 INI file, adding the section or the key when absent.
set_ini() {
  local file="$1" section="$2" key="$3" value="$4"
  awk -v s="[$section]" -v k="$key" -v v="$value" '
    { sub(/\r$/, "") }
    function flush() { if (insec && !done) { print k "=" v; done = 1 } }
    /^\[/ { flush(); insec = ($0 == s) }
    insec && index($0, k "=") == 1 { print k "=" v; done = 1; next }
    { print }
    END { if (!done) { if (!insec) print s; print k "=" v } }
  ' "$file" > "$file.tmp" && mv "$file.tmp" "$file"
}

# 1. Build when a program is missing or a source is newer than the programs.
stamp="$BUILT/$EXE_NAME.exe"
if [ "${BUILD:-0}" = 1 ] || [ ! -f "$stamp" ] || [ -n "$(find "$REPO" \( -path "$REPO/install" -o -path "$REPO/build" \
      -o -name obj -o -name bin -o -name .git \) -prune -o \( -name '*.vb' -o -name '*.vbproj' -o -name '*.resx' \
      -o -name 'Directory.Build.*' \) -newer "$stamp" -print -quit)" ]; then
  say "building (dotnet build 鍼フォニー.slnx)"
  (cd "$REPO" && dotnet build 鍼フォニー.slnx -nologo -v q) || say "the build failed; using the programs built before"
fi
[ -f "$stamp" ] || { say "$EXE_NAME.exe is not built (build/Exe)"; exit 1; }

command -v sqlite3 >/dev/null || need_packages sqlite3

# 2. The installation folder.
mkdir -p "$INSTALL"/{Exe,Data,Reports,SysRestore,PlaceData,Printed}
for f in "$BUILT"/*.exe "$BUILT"/*.exe.config "$BUILT"/*.dll "$BUILT"/*.pdb; do
  [ -e "$f" ] || continue
  case "$(basename "$f")" in Z_システム復元.*) continue ;; esac
  cp -p "$f" "$INSTALL/Exe/"
done
for f in "$BUILT"/Z_システム復元.* "$BUILT"/*.dll; do
  if [ -e "$f" ]; then cp -p "$f" "$INSTALL/SysRestore/"; fi
done
if [ -f "$REPO/stubs/native/Makefile" ]; then
  make -s -C "$REPO/stubs/native" OUT="$INSTALL/Exe"
  make -s -C "$REPO/stubs/native" OUT="$INSTALL/SysRestore"
else
  say "stubs/native is missing: no INI functions and no USB-key stand-in"
fi
for f in "$REPO"/setup/Exe/*.INI; do
  [ -e "$INSTALL/Exe/$(basename "$f")" ] || cp "$f" "$INSTALL/Exe/"
done
if [ ! -e "$INSTALL/Exe/郵便番号.dat" ]; then
  sqlite3 "$INSTALL/Exe/郵便番号.dat.new" < "$REPO/setup/zip.sql"
  mv "$INSTALL/Exe/郵便番号.dat.new" "$INSTALL/Exe/郵便番号.dat"
fi

# 3. This month's database, and the INI pointing at it when it is new.
MONTH="$(date +%Y%m)"
DB="$INSTALL/Data/$MONTH/鍼フォニー.dat"
if [ ! -e "$DB" ]; then
  say "making Data/$MONTH/鍼フォニー.dat"
  mkdir -p "$(dirname "$DB")"
  rm -f "$DB.new"
  sqlite3 "$DB.new" < "$REPO/setup/schema.sql"
  sqlite3 "$DB.new" "UPDATE [M_管理] SET 月度 = '$(date +%Y-%m-01) 00:00:00';"
  mv "$DB.new" "$DB"
  set_ini "$INSTALL/Exe/環境設定.INI" DATASOURCE NAME "$MONTH"
fi

# 4. The registry value GetAppPath reads (Mono keeps HKLM in $MONO_REGISTRY_PATH/LocalMachine, one
#    folder per key, lower-cased, with the values in values.xml).
export MONO_REGISTRY_PATH="${MONO_REGISTRY_PATH:-$INSTALL/registry}"
KEY="$MONO_REGISTRY_PATH/LocalMachine/software/forest/鍼フォニー.net"
mkdir -p "$KEY"
path_xml="$(printf '%s' "$INSTALL" | sed -e 's/&/\&amp;/g' -e 's/</\&lt;/g' -e 's/>/\&gt;/g')"
printf '<values>\n<value name="ApplicationPath"\ntype="string">%s</value>\n</values>\n' "$path_xml" > "$KEY/values.xml"

# 5. Japanese fonts (the forms use ＭＳ ゴシック / ＭＳ Ｐゴシック / MS UI Gothic / メイリオ).
if ! fc-list :lang=ja family 2>/dev/null | grep -q .; then
  need_packages fonts-ipafont-gothic || say "no Japanese font could be installed"
fi

# The culture the programs run under needs the C library's ja_JP.UTF-8 locale too (keyboard input).
if ! locale -a 2>/dev/null | grep -qi '^ja_JP\.utf-\?8$'; then
  { command -v locale-gen >/dev/null || need_packages locales; } &&
    { sudo=""; [ "$(id -u)" -eq 0 ] || sudo="sudo"
      $sudo sed -i 's/^# *ja_JP.UTF-8/ja_JP.UTF-8/' /etc/locale.gen && $sudo locale-gen >/dev/null; } ||
    say "the ja_JP.UTF-8 locale could not be made"
fi

# 6. Run it. The code formats dates by the culture and builds paths with "\".
export LANG=ja_JP.UTF-8
export MONO_IOMAP=all
export CRYSTAL_PRINT_FOLDER="$INSTALL/Printed"
case "$EXE_NAME" in
  Z_システム復元) DIR="$INSTALL/SysRestore" ;;
  *) DIR="$INSTALL/Exe" ;;
esac
cd "$DIR"
exec mono "$DIR/$EXE_NAME.exe"
