<?xml version="1.0" encoding="utf-8"?>
<!-- Turns a MAML topic into one HTML page: titles become headings, paragraphs and list items stay. -->
<xsl:stylesheet version="1.0" xmlns:xsl="http://www.w3.org/1999/XSL/Transform">
  <xsl:output method="html" indent="yes"/>

  <xsl:template match="/">
    <html>
      <head><title><xsl:value-of select="(//*[local-name()='title'])[1]"/></title></head>
      <body><xsl:apply-templates/></body>
    </html>
  </xsl:template>

  <xsl:template match="*[local-name()='title']">
    <h2><xsl:apply-templates/></h2>
  </xsl:template>

  <xsl:template match="*[local-name()='para']">
    <p><xsl:apply-templates/></p>
  </xsl:template>

  <xsl:template match="*[local-name()='list']">
    <ul><xsl:apply-templates/></ul>
  </xsl:template>

  <xsl:template match="*[local-name()='listItem']">
    <li><xsl:apply-templates/></li>
  </xsl:template>
</xsl:stylesheet>
