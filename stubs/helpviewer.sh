#!/usr/bin/env bash
# Stand-in for Windows' help viewer: Mono's Help.ShowHelp runs the program named in
# MONO_HELP_VIEWER with the page's path. This opens it with $BROWSER, else xdg-open.
exec "${BROWSER:-xdg-open}" "$1"
