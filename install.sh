#!/bin/bash
# Installs the Debian packages that the program, its build and its tests use, where any is missing.
packages="mono-complete xvfb xauth p7zip-full apktool aapt signapk zipalign default-jre-headless"
if ! dpkg -s $packages >/dev/null 2>&1; then
  $([ "$(id -u)" = 0 ] || echo sudo) apt-get update -qq
  $([ "$(id -u)" = 0 ] || echo sudo) env DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $packages >/dev/null
fi
