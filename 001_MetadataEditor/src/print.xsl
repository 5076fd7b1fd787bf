<?xml version="1.0" encoding="utf-8"?>
<!-- Print page of a JMP 2.0 document: each element with its value, groups nested in document order. -->
<xsl:stylesheet version="1.0" xmlns:xsl="http://www.w3.org/1999/XSL/Transform" xmlns:jmp="http://zgate.gsi.go.jp/ch/jmp/" exclude-result-prefixes="jmp">
  <xsl:output method="html" encoding="utf-8" indent="yes"/>

  <xsl:template match="/">
    <html>
      <head>
        <meta http-equiv="Content-Type" content="text/html; charset=utf-8"/>
        <title>メタデータ</title>
        <style>
          body { font-family: sans-serif; font-size: 10pt; }
          div { margin-left: 1.5em; }
          th { text-align: left; font-weight: normal; color: #555; padding-right: 1em; vertical-align: top; }
        </style>
      </head>
      <body>
        <h1>メタデータ（JMP <xsl:value-of select="jmp:MD_Metadata/jmp:metadataStandardVersion"/>）</h1>
        <xsl:apply-templates select="jmp:MD_Metadata/*"/>
      </body>
    </html>
  </xsl:template>

  <xsl:template match="*[*]">
    <div>
      <h3><xsl:value-of select="local-name()"/></h3>
      <xsl:apply-templates select="*"/>
    </div>
  </xsl:template>

  <xsl:template match="*">
    <table>
      <tr>
        <th><xsl:value-of select="local-name()"/></th>
        <td><xsl:value-of select="."/></td>
      </tr>
    </table>
  </xsl:template>
</xsl:stylesheet>
