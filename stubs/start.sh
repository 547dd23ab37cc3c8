#!/usr/bin/env bash
# Starts Hidden Fixer on the current X display as a user starts it, with the stand-ins it needs here:
# the update server stand-in (stubs/UpdateServer) serving VERSION (default 1.10) on 127.0.0.1, the
# updater setting pointed at it, and the Run key that Mono's registry lacks.
set -euo pipefail
cd "$(dirname "$0")/.."
version="${1:-1.10}"
port="${UPDATE_PORT:-8765}"

dotnet build -v q src/HiddenFixer.vbproj
dotnet build -v q stubs/UpdateServer/UpdateServer.vbproj

mono stubs/UpdateServer/bin/Debug/net48/UpdateServer.exe "$port" "$version" &
server=$!
trap 'kill "$server" 2>/dev/null || true' EXIT

config=src/bin/Debug/net48/HiddenFixer.exe.config
sed -i "s#<value>[^<]*updater.txt</value>#<value>http://127.0.0.1:${port}/updater.txt</value>#" "$config"

# Mono keeps HKLM under /etc/mono/registry; general.vb writes its Run value under this key.
mkdir -p /etc/mono/registry/LocalMachine/software/microsoft/windows/currentversion/run

MONO_IOMAP=all mono src/bin/Debug/net48/HiddenFixer.exe
