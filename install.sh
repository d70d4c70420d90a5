#!/bin/bash
# Installs from Debian what the build, the start and the tests need; safe to run twice.
set -e
export DEBIAN_FRONTEND=noninteractive
apt-get update
apt-get install -y --no-install-recommends mono-runtime mono-devel \
  libmono-system-windows-forms4.0-cil libmono-system-xml-linq4.0-cil libgdiplus \
  xvfb xauth fonts-ipafont-gothic cups printer-driver-cups-pdf gcc libc6-dev
