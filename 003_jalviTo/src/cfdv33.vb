Option Strict Off
Option Explicit On

Imports System.Xml
Imports System.Xml.Serialization

' CFDI 3.3 (Anexo 20) serialization classes: XmlSerializer writes a Comprobante as a cfdi:Comprobante
' document of the SAT namespace http://www.sat.gob.mx/cfd/3. Only the members the forms set are
' declared. The catalogs that stand as enums (c_TipoDeComprobante, c_TipoFactor) are in
' com.sat.ArchivosXML.vb; the other catalog codes ("01", "PUE", "MXN", "G03", "002" ...) are text.
' An optional attribute is written only when its xxxSpecified flag is True (a String one also
' when it is not Nothing).

<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/cfd/3"),
 XmlRoot([Namespace]:="http://www.sat.gob.mx/cfd/3", IsNullable:=False)>
Partial Public Class Comprobante

    <XmlAttribute("schemaLocation", [Namespace]:="http://www.w3.org/2001/XMLSchema-instance")>
    Public xsiSchemaLocation As String = "http://www.sat.gob.mx/cfd/3 http://www.sat.gob.mx/sitio_internet/cfd/3/cfdv33.xsd"

    Public Property CfdiRelacionados As ComprobanteCfdiRelacionados
    Public Property Emisor As ComprobanteEmisor
    Public Property Receptor As ComprobanteReceptor
    <XmlArrayItem("Concepto", IsNullable:=False)>
    Public Property Conceptos As ComprobanteConcepto()
    Public Property Impuestos As ComprobanteImpuestos
    <XmlElement("Complemento")>
    Public Property Complemento As ComprobanteComplemento()

    <XmlAttribute()> Public Property Version As String = "3.3"
    <XmlAttribute()> Public Property Serie As String
    <XmlAttribute()> Public Property Folio As String

    ''' <summary>
    ''' Written as t_FechaH, local time with no zone and no fraction: 2018-05-31T13:45:00.
    ''' </summary>
    <XmlIgnore()> Public Property Fecha As Date
    <XmlAttribute("Fecha")>
    Public Property FechaTexto As String
        Get
            Return Fecha.ToString("yyyy-MM-ddTHH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        End Get
        Set(value As String)
            Fecha = XmlConvert.ToDateTime(value, XmlDateTimeSerializationMode.Unspecified)
        End Set
    End Property

    <XmlAttribute()> Public Property Sello As String
    <XmlAttribute()> Public Property FormaPago As String
    <XmlIgnore()> Public Property FormaPagoSpecified As Boolean
    <XmlAttribute()> Public Property NoCertificado As String
    <XmlAttribute()> Public Property Certificado As String
    <XmlAttribute()> Public Property CondicionesDePago As String
    <XmlAttribute()> Public Property SubTotal As Decimal
    <XmlAttribute()> Public Property Descuento As Decimal
    <XmlIgnore()> Public Property DescuentoSpecified As Boolean
    <XmlAttribute()> Public Property Moneda As String
    <XmlAttribute()> Public Property TipoCambio As Decimal
    <XmlIgnore()> Public Property TipoCambioSpecified As Boolean
    <XmlAttribute()> Public Property Total As Decimal
    <XmlAttribute()> Public Property TipoDeComprobante As c_TipoDeComprobante
    <XmlAttribute()> Public Property MetodoPago As String
    <XmlIgnore()> Public Property MetodoPagoSpecified As Boolean
    <XmlAttribute()> Public Property LugarExpedicion As String
End Class

<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/cfd/3")>
Partial Public Class ComprobanteCfdiRelacionados
    <XmlElement("CfdiRelacionado")>
    Public Property CfdiRelacionado As ComprobanteCfdiRelacionadosCfdiRelacionado()
    <XmlAttribute()> Public Property TipoRelacion As String
End Class

<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/cfd/3")>
Partial Public Class ComprobanteCfdiRelacionadosCfdiRelacionado
    <XmlAttribute()> Public Property UUID As String
End Class

<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/cfd/3")>
Partial Public Class ComprobanteEmisor
    <XmlAttribute()> Public Property Rfc As String
    <XmlAttribute()> Public Property Nombre As String
    <XmlAttribute()> Public Property RegimenFiscal As String
End Class

<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/cfd/3")>
Partial Public Class ComprobanteReceptor
    <XmlAttribute()> Public Property Rfc As String
    <XmlAttribute()> Public Property Nombre As String
    <XmlAttribute()> Public Property ResidenciaFiscal As String
    <XmlIgnore()> Public Property ResidenciaFiscalSpecified As Boolean
    <XmlAttribute()> Public Property NumRegIdTrib As String
    <XmlAttribute()> Public Property UsoCFDI As String
End Class

<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/cfd/3")>
Partial Public Class ComprobanteConcepto
    Public Property Impuestos As ComprobanteConceptoImpuestos
    <XmlElement("InformacionAduanera")>
    Public Property InformacionAduanera As ComprobanteConceptoInformacionAduanera()
    Public Property CuentaPredial As ComprobanteConceptoCuentaPredial
    Public Property ComplementoConcepto As ComprobanteConceptoComplementoConcepto
    <XmlElement("Parte")>
    Public Property Parte As ComprobanteConceptoParte()

    <XmlAttribute()> Public Property ClaveProdServ As String
    <XmlAttribute()> Public Property NoIdentificacion As String
    <XmlAttribute()> Public Property Cantidad As Decimal
    <XmlAttribute()> Public Property ClaveUnidad As String
    <XmlAttribute()> Public Property Unidad As String
    <XmlAttribute()> Public Property Descripcion As String
    <XmlAttribute()> Public Property ValorUnitario As Decimal
    <XmlAttribute()> Public Property Importe As Decimal
    <XmlAttribute()> Public Property Descuento As Decimal
    <XmlIgnore()> Public Property DescuentoSpecified As Boolean
End Class

<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/cfd/3")>
Partial Public Class ComprobanteConceptoImpuestos
    <XmlArrayItem("Traslado", IsNullable:=False)>
    Public Property Traslados As ComprobanteConceptoImpuestosTraslado()
    <XmlArrayItem("Retencion", IsNullable:=False)>
    Public Property Retenciones As ComprobanteConceptoImpuestosRetencion()
End Class

<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/cfd/3")>
Partial Public Class ComprobanteConceptoImpuestosTraslado
    <XmlAttribute()> Public Property Base As Decimal
    <XmlAttribute()> Public Property Impuesto As String
    <XmlAttribute()> Public Property TipoFactor As c_TipoFactor
    <XmlAttribute()> Public Property TasaOCuota As Decimal
    <XmlIgnore()> Public Property TasaOCuotaSpecified As Boolean
    <XmlAttribute()> Public Property Importe As Decimal
    <XmlIgnore()> Public Property ImporteSpecified As Boolean
End Class

<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/cfd/3")>
Partial Public Class ComprobanteConceptoImpuestosRetencion
    <XmlAttribute()> Public Property Base As Decimal
    <XmlAttribute()> Public Property Impuesto As String
    <XmlAttribute()> Public Property TipoFactor As c_TipoFactor
    <XmlAttribute()> Public Property TasaOCuota As Decimal
    <XmlAttribute()> Public Property Importe As Decimal
End Class

<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/cfd/3")>
Partial Public Class ComprobanteConceptoInformacionAduanera
    <XmlAttribute()> Public Property NumeroPedimento As String
End Class

<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/cfd/3")>
Partial Public Class ComprobanteConceptoCuentaPredial
    <XmlAttribute()> Public Property Numero As String
End Class

''' <summary>
''' Holds the concept's complements (for example iedu:instEducativas) as ready XML elements.
''' </summary>
<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/cfd/3")>
Partial Public Class ComprobanteConceptoComplementoConcepto
    <XmlAnyElement()>
    Public Property Any As XmlElement()
End Class

<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/cfd/3")>
Partial Public Class ComprobanteConceptoParte
    <XmlAttribute()> Public Property ClaveProdServ As String
    <XmlAttribute()> Public Property NoIdentificacion As String
    <XmlAttribute()> Public Property Cantidad As Decimal
    <XmlAttribute()> Public Property Unidad As String
    <XmlAttribute()> Public Property Descripcion As String
    <XmlAttribute()> Public Property ValorUnitario As Decimal
    <XmlIgnore()> Public Property ValorUnitarioSpecified As Boolean
    <XmlAttribute()> Public Property Importe As Decimal
    <XmlIgnore()> Public Property ImporteSpecified As Boolean
End Class

<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/cfd/3")>
Partial Public Class ComprobanteImpuestos
    <XmlArrayItem("Retencion", IsNullable:=False)>
    Public Property Retenciones As ComprobanteImpuestosRetencion()
    <XmlArrayItem("Traslado", IsNullable:=False)>
    Public Property Traslados As ComprobanteImpuestosTraslado()
    <XmlAttribute()> Public Property TotalImpuestosRetenidos As Decimal
    <XmlIgnore()> Public Property TotalImpuestosRetenidosSpecified As Boolean
    <XmlAttribute()> Public Property TotalImpuestosTrasladados As Decimal
    <XmlIgnore()> Public Property TotalImpuestosTrasladadosSpecified As Boolean
End Class

<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/cfd/3")>
Partial Public Class ComprobanteImpuestosRetencion
    <XmlAttribute()> Public Property Impuesto As String
    <XmlAttribute()> Public Property Importe As Decimal
End Class

<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/cfd/3")>
Partial Public Class ComprobanteImpuestosTraslado
    <XmlAttribute()> Public Property Impuesto As String
    <XmlAttribute()> Public Property TipoFactor As c_TipoFactor
    <XmlAttribute()> Public Property TasaOCuota As Decimal
    <XmlAttribute()> Public Property Importe As Decimal
End Class

''' <summary>
''' The cfdi:Complemento node. The forms write it empty and later append the complements
''' (TimbreFiscalDigital, pago10:Pagos ...) to the saved XML.
''' </summary>
<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/cfd/3")>
Partial Public Class ComprobanteComplemento
End Class
