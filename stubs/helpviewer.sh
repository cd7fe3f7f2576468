#!/usr/bin/env bash
# Stand-in for Windows' help viewer: Mono's Help.ShowHelp runs the program named in
# MONO_HELP_VIEWER with the path the program built, which joins folder and file with "\".
# This turns that path into the file's path and opens it with $BROWSER, else xdg-open.
page="${1//\\//}"
exec "${BROWSER:-xdg-open}" "$page"
