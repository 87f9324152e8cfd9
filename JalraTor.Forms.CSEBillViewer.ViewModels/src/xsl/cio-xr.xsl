<?xml version="1.0" encoding="UTF-8"?>
<!-- First pass for a CIO invoice, in its plainest working form: passes the invoice on unchanged to xrechnung-html.xsl. -->
<xsl:stylesheet version="1.0" xmlns:xsl="http://www.w3.org/1999/XSL/Transform">
  <xsl:output method="xml" encoding="UTF-8"/>
  <xsl:template match="/">
    <xsl:copy-of select="."/>
  </xsl:template>
</xsl:stylesheet>
