#!/usr/bin/env bash
# Builds every part, the 001 example and the tests, then runs the tests under Mono inside Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build EnterpriseApplications.slnx -nologo -v:q
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
# A fresh home and temp folder: Mono's file dialog opens in the folder it last showed, and can hang
# making thumbnails of the bitmaps that earlier runs left there.
scratch=$(mktemp -d)
trap 'rm -rf "$scratch"' EXIT
HOME=$scratch TMPDIR=$scratch timeout 900 xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" \
  tests/bin/Debug/net48/Tests.dll -parallel none
