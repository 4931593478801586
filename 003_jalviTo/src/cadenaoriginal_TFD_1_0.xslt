<?xml version="1.0" encoding="UTF-8"?>
<!-- The original string of the stamp that frmRetenciones prints with a withholding certificate:
     "||", then "|" and each value with its spaces normalised (version, UUID, FechaTimbrado, selloCFD,
     noCertificadoSAT), then "||". Read under the 1.0 names or, for a 1.1 stamp, their 1.1 names. -->
<xsl:stylesheet version="1.0" xmlns:xsl="http://www.w3.org/1999/XSL/Transform"
                xmlns:tfd="http://www.sat.gob.mx/TimbreFiscalDigital">
  <xsl:output method="text" version="1.0" encoding="UTF-8" indent="no"/>

  <xsl:template match="/">|<xsl:apply-templates select="(//tfd:TimbreFiscalDigital)[1]"/>||</xsl:template>

  <xsl:template match="tfd:TimbreFiscalDigital">|<xsl:value-of select="normalize-space(@version | @Version)"/>|<xsl:value-of select="normalize-space(@UUID)"/>|<xsl:value-of select="normalize-space(@FechaTimbrado)"/>|<xsl:value-of select="normalize-space(@selloCFD | @SelloCFD)"/>|<xsl:value-of select="normalize-space(@noCertificadoSAT | @NoCertificadoSAT)"/></xsl:template>
</xsl:stylesheet>
