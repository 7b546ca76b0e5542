#!/usr/bin/env bash
# Builds both programs and their tests, then runs every test under Mono. Needs the AS/400
# stand-in (stubs/as400.sh), an X display, PGHOST=localhost and PGDATABASE=cam (see README).
set -euo pipefail
cd "$(dirname "$0")"
dlls=()
for project in ActAcctMaint/tests/ActAcctMaint.Tests.vbproj UpdateLauncher/tests/UpdateLauncher.Tests.csproj; do
  dotnet build -nologo -v q "$project" >&2
  dlls+=("$(dirname "$project")/bin/Debug/net48/$(basename "${project%.*}").dll")
done
mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" "${dlls[@]}" -noshadow 2>&1 | grep -v "gdip_bitmap_ensure_surface\|^$"
