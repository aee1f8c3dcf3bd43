#!/usr/bin/env bash
# Starts the Landator DB service stand-in on loopback, runs the example against it, and stops it.
set -euo pipefail
cd "$(dirname "$0")/.."

dotnet build -v q --nologo ObvaNix.slnx
mono stubs/LandatorDBService/bin/Debug/net48/LandatorDBServiceStub.exe 8731 dealer secret &
stub=$!
trap 'kill $stub' EXIT
for _ in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/8731) 2>/dev/null && break; sleep 0.2; done
mono example/bin/Debug/net48/ObvaNixExample.exe dealer secret
