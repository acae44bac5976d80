#!/usr/bin/env bash
# Builds the program and runs its tests under Mono and Xvfb, on a registry of their own.
set -euo pipefail
cd "$(dirname "$0")"
registry=$(mktemp -d)
trap 'rm -rf "$registry"' EXIT
MONO_REGISTRY_PATH="$registry" MONO_IOMAP=all \
    xvfb-run -a -s "-screen 0 1280x1024x24" dotnet test HamRadioLicenseComplete.slnx
