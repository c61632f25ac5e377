#!/bin/sh
# Starts Prism under Mono on this machine. Its settings point at folders under $PRISM_HOME
# (default ~/prism): Temp, with its Extracted folder and the BlueDatGenerator stand-in, and Share,
# which stands in for the file share and holds the usage and patch logs.
set -e
top=$(cd "$(dirname "$0")" && pwd)
home=${PRISM_HOME:-$HOME/prism}
bin=$top/src/bin/Debug/net48
dotnet build -v q -nologo "$top/src/Prism.vbproj" >/dev/null
dotnet build -v q -nologo "$top/stubs/BlueDatGenerator/BlueDatGenerator.vbproj" >/dev/null
mkdir -p "$home/Temp/Extracted" "$home/Share"
touch "$home/Share/Usage.txt" "$home/Share/Patches.txt"
cp "$top/stubs/BlueDatGenerator/bin/Debug/net48/BlueDatGenerator.exe" "$home/Temp/"
sed -i -e "/\"TempFolder\"/{n;s|<value>.*</value>|<value>$home/Temp</value>|}" \
    -e "/\"UsageLogFile\"/{n;s|<value>.*</value>|<value>$home/Share/Usage.txt</value>|}" \
    -e "/\"PatchLogFile\"/{n;s|<value>.*</value>|<value>$home/Share/Patches.txt</value>|}" "$bin/Prism.exe.config"
# BlueDatGenerator starts only when Prism's current folder is the folder it runs in.
cd "$home/Temp"
if [ -n "$DISPLAY" ]; then exec mono "$bin/Prism.exe"; else exec xvfb-run -a mono "$bin/Prism.exe"; fi
