<?xml version="1.0" encoding="UTF-8"?>
<!-- The original string of a withholding certificate (Retenciones 1.0) that frmRetenciones seals:
     "||", then "|" and the value of each attribute with its spaces normalised, element by element in
     document order (Retenciones, Emisor, Receptor and its Nacional or Extranjero, Periodo, Totales
     with its ImpRetenidos, then the complements), leaving out Sello and Cert, then "||". -->
<xsl:stylesheet version="1.0" xmlns:xsl="http://www.w3.org/1999/XSL/Transform"
                xmlns:tfd="http://www.sat.gob.mx/TimbreFiscalDigital">
  <xsl:output method="text" version="1.0" encoding="UTF-8" indent="no"/>

  <xsl:template match="/">|<xsl:apply-templates select="/*"/>||</xsl:template>

  <xsl:template match="*">
    <xsl:for-each select="@*[local-name() != 'Sello' and local-name() != 'Cert' and local-name() != 'schemaLocation']">|<xsl:value-of select="normalize-space(.)"/></xsl:for-each>
    <xsl:apply-templates select="*[not(self::tfd:TimbreFiscalDigital)]"/>
  </xsl:template>
</xsl:stylesheet>
