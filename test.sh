#!/bin/sh
# Builds the editor, the FlexMatrixEditor library with its example, and both test projects, then runs every
# test: under Xvfb, since the editor's tests open its windows, and with MONO_IOMAP=all, so that
# Mono opens the editor's "\name" paths.
set -e
cd "$(dirname "$0")"
for p in tests/FlexKeyMatrixEditor.Tests tests/FlexMatrixEditor.Tests FlexMatrixEditor.Example; do
    dotnet build "$p"
done
bin=bin/Debug/net48
MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" mono tests/FlexKeyMatrixEditor.Tests/$bin/xunit.console.exe \
    tests/FlexKeyMatrixEditor.Tests/$bin/FlexKeyMatrixEditor.Tests.dll \
    tests/FlexMatrixEditor.Tests/$bin/FlexMatrixEditor.Tests.dll
