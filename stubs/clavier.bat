#!/bin/sh
# Stand-in for the Windows clavier.bat: starts Debian's xvkbd on-screen keyboard in place of osk.exe.
exec xvkbd "$@"
