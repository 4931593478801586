<?xml version="1.0" encoding="UTF-8"?>
<!-- The original string of the stamp (TimbreFiscalDigital 1.1) that frmFactura33 prints with the
     invoice: "||", then "|" and each attribute's value with its spaces normalised (Version, UUID,
     FechaTimbrado, RfcProvCertif, Leyenda when present, SelloCFD, NoCertificadoSAT), then "||". -->
<xsl:stylesheet version="1.0" xmlns:xsl="http://www.w3.org/1999/XSL/Transform"
                xmlns:tfd="http://www.sat.gob.mx/TimbreFiscalDigital">
  <xsl:output method="text" version="1.0" encoding="UTF-8" indent="no"/>

  <xsl:template match="/">|<xsl:apply-templates select="(//tfd:TimbreFiscalDigital)[1]"/>||</xsl:template>

  <xsl:template match="tfd:TimbreFiscalDigital">|<xsl:value-of select="normalize-space(@Version)"/>|<xsl:value-of select="normalize-space(@UUID)"/>|<xsl:value-of select="normalize-space(@FechaTimbrado)"/>|<xsl:value-of select="normalize-space(@RfcProvCertif)"/><xsl:if test="@Leyenda">|<xsl:value-of select="normalize-space(@Leyenda)"/></xsl:if>|<xsl:value-of select="normalize-space(@SelloCFD)"/>|<xsl:value-of select="normalize-space(@NoCertificadoSAT)"/></xsl:template>
</xsl:stylesheet>
