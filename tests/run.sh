#!/usr/bin/env bash
# Builds the program and its tests, then runs every test under Mono, in Italian, in a headless X
# display with a window manager (openbox), without which no window is ever activated.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/Calcoligiurassici.Tests.vbproj -nologo -v quiet
export LANG=it_IT.UTF-8
# With no sound card Mono's SoundPlayer stops answering after some hundred failed plays, so the
# sounds go to ALSA's null device, through a home of the tests' own.
casa=$(mktemp -d)
printf 'pcm.!default { type null }\n' > "$casa/.asoundrc"
HOME=$casa xvfb-run -a -s "-screen 0 1280x1024x24" bash -c \
  'openbox & sleep 1; mono tests/bin/Debug/net48/xunit.console.exe tests/bin/Debug/net48/Calcoligiurassici.Tests.dll -parallel none'
