#!/bin/sh
# Stand-in for Windows itself, which always has these two Explorer keys under HKEY_CURRENT_USER:
# creates Software\Microsoft\Windows\CurrentVersion\Explorer\Taskband and ...\Explorer\Advanced,
# with no values, in the current user's Mono registry, so that Form1 can open them as on Windows.
for key in taskband advanced; do
    mkdir -p "$HOME/.mono/registry/CurrentUser/software/microsoft/windows/currentversion/explorer/$key"
done
