#!/bin/sh
# Stand-in for the Recycle Bin keys that every Windows has and a new Mono registry lacks. Mono keeps
# a key as a lower-case folder: CurrentUser under $HOME/.mono/registry, ClassesRoot under
# $MONO_REGISTRY_PATH (or /etc/mono/registry). Values already there are kept.
set -e
bin='{645ff040-5081-101b-9f08-00aa002f954e}'
user="$HOME/.mono/registry/CurrentUser"
sound="$user/appevents/schemes/apps/explorer/emptyrecyclebin"
mkdir -p "$user/software/microsoft/windows/currentversion/explorer/clsid/$bin/defaulticon" \
    "$sound/.current" "$sound/.default" "${MONO_REGISTRY_PATH:-/etc/mono/registry}/ClassesRoot/clsid/$bin"
