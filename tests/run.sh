#!/bin/bash
# Builds the solution and runs its tests under Xvfb, with the Spanish culture the program expects,
# MONO_IOMAP for its backslash paths, and HOME (the program's Documents) at a fresh temporary folder
# so that no test touches the user's own files.
set -e
cd "$(dirname "$0")/.."
dotnet build VeldeBex.sln -nologo -v q
export NUGET_PACKAGES="${NUGET_PACKAGES:-$HOME/.nuget/packages}" DOTNET_CLI_HOME="$HOME"
export LANG=es_ES.UTF-8 MONO_IOMAP=all DOTNET_CLI_UI_LANGUAGE=en
HOME="$(mktemp -d)" xvfb-run -a -s "-screen 0 1366x768x24" dotnet test VeldeBex.sln --no-build -nologo
