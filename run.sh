#!/usr/bin/env bash
# Starts one program of the project under Mono, in Xvfb when no display is set: ./run.sh PART [arguments]
# PART is the part's number (001, 004, ...). Builds first when the program is not built yet.
cd "$(dirname "$0")"
part="${1:-}"; shift
case "$part" in
  001) exe=001_FarPointDemo/src/bin/Debug/net48/FpWinEntry.exe ;;
  004) exe=004_FarPointWinSpreadDesignDesigner/src/bin/Debug/net48/FarPointWinSpreadDesignDesigner.exe ;;
  006) exe=006_SpreadWinDemo/src/bin/Debug/net48/SpreadWinDemo.exe ;;
  007) exe=007_DenpyoA/src/bin/Debug/net48/DenpyoA.exe ;;
  009) exe=009_OrderEntry/src/bin/Debug/net48/OrderEntry.exe
       # Config reads the database folder from HKCR\FarPoint.Win.Spread\Common7, value v7.20.20132.1 (Mono keeps HKCR
       # under /etc/mono/registry): the program's folder, where fpWine.sql is and fpWine.mdb is made from it.
       key=/etc/mono/registry/ClassesRoot/farpoint.win.spread/common7
       mkdir -p "$key" && printf '<values>\n<value name="v7.20.20132.1"\ntype="string">%s/</value>\n</values>\n' "$PWD/${exe%/*}" > "$key/values.xml" ;;
  010) exe=010_Demo2008/src/bin/Debug/net48/Demo2008.exe ;;
  011) exe=011_GcFileTimeStamp/src/bin/Debug/net48/GcFileTimeStamp.exe ;;
  example) exe=examples/TemplateViewer/bin/Debug/net48/TemplateViewer.exe ;;
  *) echo "usage: ./run.sh 001|004|006|007|009|010|011|example [arguments]" >&2; exit 2 ;;
esac
# Without a locale, amounts show in dollars as the programs mean, not with the generic currency sign.
case "${LANG:-C}" in C|C.*|POSIX) export LANG=en_US.UTF-8 ;; esac
[ -f "$exe" ] || dotnet build Samples.slnx -nologo -v q || exit 1
# Mono's file dialogs open in the desktop folder and stop on a message when it is missing: give them one.
[ -d "${XDG_DESKTOP_DIR:-$HOME/Desktop}" ] || export XDG_DESKTOP_DIR="$(mktemp -d)"
export MONO_IOMAP=all
if [ -z "${DISPLAY:-}" ]; then
  exec xvfb-run -a -s "-screen 0 1280x1024x24" mono "$exe" "$@"
fi
exec mono "$exe" "$@"
