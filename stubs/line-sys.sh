#!/usr/bin/env bash
# Stand-in for the program that writes the Line.Sys settings: writes HKCU\Software\e-Line\Line.Sys where
# Mono keeps it, pointing at the SQL Server stand-in (stubs/SqlServer) with its login. PWD is the
# password encrypted as modMain.EncryptString does: 3DES (two keys, ECB, PKCS#7) with the MD5 of
# modMain's SecretKey as the key, written as upper-case hex.
set -euo pipefail
here=$(dirname "$0")
key=$(sed -n 's/.*SecretKey As String = "\(.*\)"/\1/p' "$here/../src/lorneTraTecDoc/modMain.vb")
pwd_hex=$(printf '%s' 'TecDoc#1' | openssl enc -des-ede -nosalt -K "$(printf '%s' "$key" | md5sum | cut -d' ' -f1)" | od -An -tx1 | tr -d ' \n' | tr a-f A-F)
dir="$HOME/.mono/registry/CurrentUser/software/e-line/line.sys"
mkdir -p "$dir"
cat > "$dir/values.xml" <<XML
<values>
<value name="SQLServer" type="string">127.0.0.1,14330</value>
<value name="DatabaseName" type="string">SOLRILOR032011</value>
<value name="IntSecurity" type="string">False</value>
<value name="UID" type="string">sa</value>
<value name="PWD" type="string">$pwd_hex</value>
<value name="ConnType" type="string">False</value>
<value name="PortNo" type="string">14330</value>
</values>
XML
