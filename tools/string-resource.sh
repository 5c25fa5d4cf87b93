#!/usr/bin/env bash
# Writes the page's string resource text ($1) as a Win32 .res file ($2) holding one resource of
# type 0xEBB, id 101, which the compiled page reads through ReadStringResource.
set -euo pipefail
dword() { local v=$1; printf "\\x$(printf %02x $((v & 255)))\\x$(printf %02x $((v >> 8 & 255)))\\x$(printf %02x $((v >> 16 & 255)))\\x$(printf %02x $((v >> 24 & 255)))"; }
size=$(stat -c %s "$1")
{
    # an empty first entry, as every .res file starts with
    printf '\0\0\0\0\x20\0\0\0\xff\xff\0\0\xff\xff\0\0\0\0\0\0\0\0\0\0\0\0\0\0\0\0\0\0'
    # data size, header size, type 0xEBB, name 101, data version, flags, language, version, characteristics
    dword "$size"
    printf '\x20\0\0\0\xff\xff\xbb\x0e\xff\xff\x65\0\0\0\0\0\x30\0\0\0\0\0\0\0\0\0\0\0'
    cat "$1"
    head -c $(( (4 - size % 4) % 4 )) /dev/zero
} > "$2"
