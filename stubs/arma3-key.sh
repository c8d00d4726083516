#!/bin/sh
# Stands in for the ArmA 3 installer: writes HKLM\SOFTWARE\Wow6432Node\bohemia interactive\arma 3,
# value "main" = FOLDER, into Mono's own registry (MONO_REGISTRY_PATH, else /etc/mono/registry).
# Usage: stubs/arma3-key.sh FOLDER
set -e
key="${MONO_REGISTRY_PATH:-/etc/mono/registry}/LocalMachine/software/wow6432node/bohemia interactive/arma 3"
mkdir -p "$key"
folder=$(printf '%s' "$1" | sed -e 's/&/\&amp;/g' -e 's/</\&lt;/g' -e 's/>/\&gt;/g')
printf '<values>\n<value name="main"\ntype="string">%s</value>\n</values>\n' "$folder" > "$key/values.xml"
