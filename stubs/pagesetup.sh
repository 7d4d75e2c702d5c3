#!/usr/bin/env bash
# Stand-in for Internet Explorer's page setup key. On Windows, Internet Explorer creates
# HKCU\Software\Microsoft\Internet Explorer\PageSetup, which the sheets then open. Mono keeps
# the per-user registry in ~/.mono/registry: this creates the key there, holding the defaults that
# the sheets write back on close, when it is missing, and leaves an existing key as it is.
set -e
key="$HOME/.mono/registry/CurrentUser/software/microsoft/internet explorer/pagesetup"
[ -d "$key" ] && exit 0
mkdir -p "$key"
cat > "$key/values.xml" <<'XML'
<values>
<value name="footer" type="string">&amp;u&amp;b&amp;d</value>
<value name="header" type="string">&amp;w&amp;bPage &amp;p of &amp;P</value>
<value name="margin_bottom" type="string">0.75</value>
<value name="margin_top" type="string">0.75</value>
<value name="margin_left" type="string">0.75</value>
<value name="margin_right" type="string">0.75</value>
<value name="Shrink_To_Fit" type="string">yes</value>
</values>
XML
