# Sourced by start.sh and tests/run.sh: builds the stand-ins under stubs/, puts the ones the program
# looks for beside it, maps the product's host names to this machine and starts the web stand-in.
# Usage: . stubs/standins.sh <folder of GalleRen.exe>
stubs="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
dotnet build "$stubs/WebServer/WebServer.vbproj" -nologo -v q || return 1
dotnet build "$stubs/mono-webkit/mono-webkit.vbproj" -nologo -v q -o "$1" || return 1
cp -p "$stubs/Programs/bin/Debug/net48/WinDjView-0.5.exe" "$stubs/Programs/bin/Debug/net48/HaaliReader.exe" "$1/"
hosts="reader-app.example www.reader-app.example updates.example catalog-updates.example banner-host.example library.example"
grep -q " reader-app.example " /etc/hosts || echo "127.0.0.1 $hosts " >> /etc/hosts
if ! (exec 3<>/dev/tcp/127.0.0.1/80) 2>/dev/null; then
    mono "$stubs/WebServer/bin/Debug/net48/WebServer.exe" > "${TMPDIR:-/tmp}/galleren-web.log" 2>&1 &
    for i in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/80) 2>/dev/null && break; sleep 0.1; done
fi
export MONO_IOMAP=all MONO_BROWSER_ENGINE=webkit
