#!/usr/bin/env bash
# Installs what the build, the tests and the command line need and the machine lacks: Debian's Mono
# (with Windows Forms), libgdiplus, Xvfb and gcc. The .NET SDK is expected on the machine.
set -euo pipefail
missing=()
for package in mono-complete libgdiplus xvfb xauth gcc; do
  dpkg -s "$package" >/dev/null 2>&1 || missing+=("$package")
done
if [ ${#missing[@]} -gt 0 ]; then
  sudo=""
  [ "$(id -u)" = 0 ] || sudo=sudo
  $sudo apt-get update
  DEBIAN_FRONTEND=noninteractive $sudo apt-get install -y "${missing[@]}"
fi
