#!/usr/bin/env python3
# Lays out the client update files that DLL.asmx serves (DLLs.GetDLLFiles): every file under
# SRC goes to OUT as <name>.riaac (zlib-compressed, as the client's
# Compression.WriteCompressedByteToFile inflates it), listed in OUT/versions.xml (DataSet XML with
# its schema: FileName as primary key, CheckSum = the client's SHA1 text "AB-CD-...",
# dteLastUpdate). Without SRC the list is empty: the client gets no update.
# usage: pack-appfiles.py OUT [SRC]
import datetime, hashlib, os, sys, zlib
from xml.sax.saxutils import escape

out = sys.argv[1]
src = sys.argv[2] if len(sys.argv) > 2 else None
os.makedirs(out, exist_ok=True)
rows = []
if src:
    for base, _, files in os.walk(src):
        for f in sorted(files):
            path = os.path.join(base, f)
            rel = os.path.relpath(path, src).replace(os.sep, "/")
            data = open(path, "rb").read()
            target = os.path.join(out, os.path.relpath(path, src) + ".riaac")
            os.makedirs(os.path.dirname(target), exist_ok=True)
            open(target, "wb").write(zlib.compress(data))
            checksum = "-".join("%02X" % b for b in hashlib.sha1(data).digest())
            rows.append((rel, checksum))
now = datetime.datetime.now().strftime("%Y-%m-%dT%H:%M:%S")
xml = ['<?xml version="1.0" standalone="yes"?>', '<NewDataSet>',
 '  <xs:schema id="NewDataSet" xmlns="" xmlns:xs="http://www.w3.org/2001/XMLSchema" xmlns:msdata="urn:schemas-microsoft-com:xml-msdata">',
 '    <xs:element name="NewDataSet" msdata:IsDataSet="true" msdata:UseCurrentLocale="true">',
 '      <xs:complexType><xs:choice minOccurs="0" maxOccurs="unbounded">',
 '        <xs:element name="Versions"><xs:complexType><xs:sequence>',
 '          <xs:element name="FileName" type="xs:string" />',
 '          <xs:element name="CheckSum" type="xs:string" minOccurs="0" />',
 '          <xs:element name="dteLastUpdate" type="xs:dateTime" minOccurs="0" />',
 '        </xs:sequence></xs:complexType></xs:element>',
 '      </xs:choice></xs:complexType>',
 '      <xs:unique name="Constraint1" msdata:PrimaryKey="true"><xs:selector xpath=".//Versions" /><xs:field xpath="FileName" /></xs:unique>',
 '    </xs:element>', '  </xs:schema>']
for rel, checksum in rows:
    xml.append('  <Versions><FileName>%s</FileName><CheckSum>%s</CheckSum><dteLastUpdate>%s</dteLastUpdate></Versions>' % (escape(rel), checksum, now))
xml.append('</NewDataSet>')
open(os.path.join(out, "versions.xml"), "w").write("\n".join(xml) + "\n")
print("%d update file(s) in %s" % (len(rows), out))
