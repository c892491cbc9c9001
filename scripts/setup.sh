# Sourced by test.sh and start.sh: installs what a fresh machine lacks, builds landeFen with its
# stand-ins, and lays out the phone's programs as the code names them:
# \Windows\wmplayer.exe and \Windows\iexplore.exe (Mono makes them /Windows/...), iexplore.exe on
# PATH (a launcher script: mono looks for a bare assembly name in the current folder only), and
# GSPlayer2.exe in the folder that Mono's registry names as GSPlayer's InstallDir.
root=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y mono-complete xvfb xauth
fi
for project in src/landeFen.vbproj stubs/PhoneProgram/PhoneProgram.vbproj "$@"; do
  dotnet build "$root/$project" -nologo -v quiet -clp:NoSummary
done

phone=$root/stubs/PhoneProgram/bin/Debug/net48/PhoneProgram.exe
mkdir -p "$root/build/Windows" "$root/build/GSPlayer" "$root/build/path"
cp "$phone" "$root/build/Windows/wmplayer.exe"
cp "$phone" "$root/build/Windows/iexplore.exe"
cp "$phone" "$root/build/GSPlayer/GSPlayer2.exe"
ln -sfn "$root/build/Windows" /Windows
printf '#!/bin/sh\nexec mono "%s" "$@"\n' "$root/build/Windows/iexplore.exe" > "$root/build/path/iexplore.exe"
chmod +x "$root/build/path/iexplore.exe"
export PATH="$root/build/path:$PATH"
export MONO_REGISTRY_PATH=$root/build/registry
key="$MONO_REGISTRY_PATH/LocalMachine/software/apps/greensoftware gsplayer"
mkdir -p "$key"
printf '<values>\n<value name="InstallDir"\ntype="string">%s</value>\n</values>\n' "$root/build/GSPlayer" > "$key/values.xml"
