#!/usr/bin/env bash
# Builds the program and its stand-ins, starts the stand-ins on loopback, then the program.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build -nologo -v q 001_MailSystem/src
. stubs/services.sh
exe=001_MailSystem/src/bin/Debug/net48
cp stubs/kernel32/libkernel32ini.so "$exe"/
point_settings "$exe/MailSystem.exe.config"
if [ -z "${DISPLAY:-}" ]; then xvfb-run -a mono "$exe/MailSystem.exe"; else mono "$exe/MailSystem.exe"; fi
