Option Strict Off
Option Explicit On

Imports System.Xml
Imports System.Xml.Serialization

' Pagos 1.0 complement (recepción de pagos) serialization classes: XmlSerializer writes a Pagos as
' a pago10:Pagos element of the SAT namespace http://www.sat.gob.mx/Pagos, which the forms append
' to the cfdi:Complemento of a type "P" Comprobante. Only the members the forms set are declared;
' the catalog codes ("01", "MXN", "PPD") are text, c_TipoCadenaPago is in com.sat.ArchivosXML.vb.

<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/Pagos"),
 XmlRoot([Namespace]:="http://www.sat.gob.mx/Pagos", IsNullable:=False)>
Partial Public Class Pagos

    <XmlAttribute("schemaLocation", [Namespace]:="http://www.w3.org/2001/XMLSchema-instance")>
    Public xsiSchemaLocation As String = "http://www.sat.gob.mx/Pagos http://www.sat.gob.mx/sitio_internet/cfd/Pagos/Pagos10.xsd"

    <XmlElement("Pago")>
    Public Property Pago As PagosPago()
    <XmlAttribute()> Public Property Version As String = "1.0"
End Class

<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/Pagos")>
Partial Public Class PagosPago
    <XmlElement("DoctoRelacionado")>
    Public Property DoctoRelacionado As PagosPagoDoctoRelacionado()

    ''' <summary>
    ''' Written as t_FechaH, local time with no zone and no fraction: 2018-05-31T13:45:00.
    ''' </summary>
    <XmlIgnore()> Public Property FechaPago As Date
    <XmlAttribute("FechaPago")>
    Public Property FechaPagoTexto As String
        Get
            Return FechaPago.ToString("yyyy-MM-ddTHH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        End Get
        Set(value As String)
            FechaPago = XmlConvert.ToDateTime(value, XmlDateTimeSerializationMode.Unspecified)
        End Set
    End Property

    <XmlAttribute()> Public Property FormaDePagoP As String
    <XmlAttribute()> Public Property MonedaP As String
    <XmlAttribute()> Public Property TipoCambioP As Decimal
    <XmlIgnore()> Public Property TipoCambioPSpecified As Boolean
    <XmlAttribute()> Public Property Monto As Decimal
    <XmlAttribute()> Public Property NumOperacion As String
    <XmlAttribute()> Public Property RfcEmisorCtaOrd As String
    <XmlAttribute()> Public Property NomBancoOrdExt As String
    <XmlAttribute()> Public Property CtaOrdenante As String
    <XmlAttribute()> Public Property RfcEmisorCtaBen As String
    <XmlAttribute()> Public Property CtaBeneficiario As String
    <XmlAttribute()> Public Property TipoCadPago As c_TipoCadenaPago
    <XmlIgnore()> Public Property TipoCadPagoSpecified As Boolean
    <XmlAttribute(DataType:="base64Binary")> Public Property CertPago As Byte()
    <XmlAttribute()> Public Property CadPago As String
    <XmlAttribute(DataType:="base64Binary")> Public Property SelloPago As Byte()
End Class

<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/Pagos")>
Partial Public Class PagosPagoDoctoRelacionado
    <XmlAttribute()> Public Property IdDocumento As String
    <XmlAttribute()> Public Property Serie As String
    <XmlAttribute()> Public Property Folio As String
    <XmlAttribute()> Public Property MonedaDR As String
    <XmlAttribute()> Public Property TipoCambioDR As Decimal
    <XmlIgnore()> Public Property TipoCambioDRSpecified As Boolean
    <XmlAttribute()> Public Property MetodoDePagoDR As String
    <XmlAttribute(DataType:="integer")> Public Property NumParcialidad As String
    <XmlAttribute()> Public Property ImpSaldoAnt As Decimal
    <XmlIgnore()> Public Property ImpSaldoAntSpecified As Boolean
    <XmlAttribute()> Public Property ImpPagado As Decimal
    <XmlIgnore()> Public Property ImpPagadoSpecified As Boolean
    <XmlAttribute()> Public Property ImpSaldoInsoluto As Decimal
    <XmlIgnore()> Public Property ImpSaldoInsolutoSpecified As Boolean
End Class
