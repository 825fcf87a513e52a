#!/usr/bin/env bash
# Starts (or stops) what the programs and tests need on this machine.
set -uo pipefail
cd "$(dirname "$0")/.."
case "${1:-start}" in
  start) ;;
  stop) ;;
  *) echo "usage: $0 start|stop"; exit 2 ;;
esac
