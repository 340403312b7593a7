#!/bin/sh
# Stand-in for notepad.exe (copied to the install folder under that name): runs the text viewer beside it on the
# file given, as in Process.Start("notepad.exe", file).
exec mono "$(dirname "$0")/NotepadViewer.exe" "$@"
