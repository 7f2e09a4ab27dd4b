#!/usr/bin/env bash
# Builds the program, the library, the stand-ins and the tests, then runs the tests under Mono.
# Needs a display (DISPLAY set, e.g. from Xvfb).
set -eo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/tests.vbproj -nologo -v q -clp:ErrorsOnly
export MONO_IOMAP=all
# Mono's file dialogs open at the desktop folder and stop on a message box when it is missing.
mkdir -p "$HOME/Desktop"
runner=$(ls "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
mono "$runner" tests/bin/Debug/net48/tests.dll -parallel none -noshadow "$@"
