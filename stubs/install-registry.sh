#!/usr/bin/env bash
# Stand-in installer: the program's own installer is not part of this source. Like an installer,
# it creates the program's key under HKEY_LOCAL_MACHINE in Mono's file-based registry store, with
# the launch counter at 0 and a plain numeric number format, and nothing else.
# The key and value names are the string-table stand-in's placeholders (src/ResourceStrings.vb):
# key 133177294, counter 133176620, number format 133176773.
# The store is $MONO_REGISTRY_PATH when set, otherwise Mono's default machine store.
set -e
store="${MONO_REGISTRY_PATH:-/etc/mono/registry}"
key="$store/LocalMachine/#133177294"
mkdir -p "$key"
cat > "$key/values.xml" <<'XML'
<values>
<value name="#133176620" type="int">0</value>
<value name="#133176773" type="string">0.####</value>
</values>
XML
echo "$key"
