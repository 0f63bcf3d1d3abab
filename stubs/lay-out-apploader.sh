#!/bin/sh
# Lays out the stand-in App Loader (stubs/AppLoader, built first) with a Vendor.xml under the
# folder given, usually the OS folder the program starts in. The program looks for the App Loader
# at fixed Windows paths, which on Linux are names relative to that folder: this puts both files
# at the first path it checks, in both spellings (file names holding the backslashes, and folders).
set -e
loader=$(cd "$(dirname "$0")" && pwd)/AppLoader/bin/Debug/net48/Loader.exe
dir='C:\Program Files (x86)\Common Files\Research In Motion\AppLoader'
cd "$1"
mkdir -p "$(echo "$dir" | tr '\\' /)"
for spelling in "$dir\\" "$(echo "$dir" | tr '\\' /)/"; do
    cp "$loader" "${spelling}Loader.exe"
    chmod +x "${spelling}Loader.exe"
    echo '<vendor/>' > "${spelling}Vendor.xml"
done
