#!/bin/sh
# Stand-in for runapex.bat: frmRunApex starts it in the TxtInOut folder with the path of APEX.exe (the model
# stand-in, a managed program) as its one argument, and reads back its exit code, which is the model's.
exec mono "$(printf '%s' "$1" | tr '\\' '/')"
