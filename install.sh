#!/usr/bin/env bash
# Installs what the program and its tests run on, where it is missing: Debian's mono-complete, and xvfb and
# xauth for the run under xvfb-run. README's start and test commands both call it.
set -e
if ! dpkg -s mono-complete xvfb xauth >/dev/null 2>&1; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mono-complete xvfb xauth >/dev/null
fi
