<?xml version="1.0" encoding="UTF-8"?>
<!-- Second pass, in its plainest working form: renders the invoice's elements as an HTML page,
     a group per element with children, a line "name: value [attribute=value]" per other element. -->
<xsl:stylesheet version="1.0" xmlns:xsl="http://www.w3.org/1999/XSL/Transform">
  <xsl:output method="html" encoding="UTF-8" indent="yes"/>
  <xsl:template match="/">
    <html>
      <head>
        <meta http-equiv="Content-Type" content="text/html; charset=utf-8"/>
        <title><xsl:value-of select="local-name(*)"/></title>
      </head>
      <body style="font-family: sans-serif; font-size: 10pt">
        <h1><xsl:value-of select="local-name(*)"/></h1>
        <xsl:apply-templates select="*/*"/>
      </body>
    </html>
  </xsl:template>
  <xsl:template match="*[*]">
    <fieldset>
      <legend><xsl:value-of select="local-name()"/></legend>
      <xsl:apply-templates select="*"/>
    </fieldset>
  </xsl:template>
  <xsl:template match="*">
    <div><b><xsl:value-of select="local-name()"/></b>: <xsl:value-of select="."/><xsl:for-each select="@*"> [<xsl:value-of select="local-name()"/>=<xsl:value-of select="."/>]</xsl:for-each></div>
  </xsl:template>
</xsl:stylesheet>
