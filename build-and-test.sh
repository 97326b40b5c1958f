#!/usr/bin/env bash
# Installs what is missing (Mono, Xvfb, the DejaVu fonts PDF export embeds), builds every project and runs both test projects under Mono.
# Ends with the line "N passed, N failed"; exits non-zero when the build or a test fails.
set -u
cd "$(dirname "$0")"
need=()
command -v mono >/dev/null || need+=(mono-complete)
command -v xvfb-run >/dev/null || need+=(xvfb xauth)
[ -f /usr/share/fonts/truetype/dejavu/DejaVuSans-Oblique.ttf ] || need+=(fonts-dejavu-core fonts-dejavu-extra)   # PDF export
if [ ${#need[@]} -gt 0 ]; then
  apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null || exit 1
fi
dotnet build Samples.slnx -nologo -v q || exit 1

# Mono's file dialogs open in the desktop folder and stop on a message when it is missing: give them one.
[ -d "${XDG_DESKTOP_DIR:-$HOME/Desktop}" ] || export XDG_DESKTOP_DIR="$(mktemp -d)"
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
runner="$packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
passed=0; failed=0
for dll in tests/CSharp/bin/Debug/net48/Samples.Tests.dll tests/VB/bin/Debug/net48/Samples.VB.Tests.dll; do
  log=$(mktemp); r="${dll%/*}/xunit.console.exe"; [ -f "$r" ] || r="$runner"   # the C# tests' runner is in their build output
  timeout 1800 xvfb-run -a -s "-screen 0 1280x1024x24" env MONO_IOMAP=all mono "$r" "$dll" -parallel none -noappdomain -noshadow 2>&1 | tee "$log"
  total=$(grep -oE 'Total: [0-9]+(, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+)?' "$log" | tail -1)
  if [ -z "$total" ]; then
    failed=$((failed + 1))   # the runner did not finish: count the assembly as one failure
  else
    read -r t e f s <<<"$(echo "$total" | grep -oE '[0-9]+' | tr '\n' ' ')"
    passed=$((passed + t - ${f:-0} - ${s:-0})); failed=$((failed + ${f:-0} + ${e:-0}))
  fi
  rm -f "$log"
done
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ]
