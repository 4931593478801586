Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace Nomina

    ''' <summary>
    ''' Root of the Nómina 1.2 complement (nomina12:Nomina of http://www.sat.gob.mx/nomina12), the
    ''' node frmRecibosNomina33 serializes to put in a payroll CFDI's Complemento. Its header
    ''' attributes and the parts that stand in nomina12.vb (Deducciones, OtrosPagos,
    ''' Incapacidades).
    ''' </summary>
    <XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/nomina12"),
     XmlRoot([Namespace]:="http://www.sat.gob.mx/nomina12", IsNullable:=False)>
    Partial Public Class Nomina

        <XmlAttribute("schemaLocation", [Namespace]:="http://www.w3.org/2001/XMLSchema-instance")>
        Public xsiSchemaLocation As String = "http://www.sat.gob.mx/nomina12 http://www.sat.gob.mx/sitio_internet/cfd/nomina/nomina12.xsd"

        Public Property Deducciones As NominaDeducciones
        <XmlArrayItem("OtroPago", IsNullable:=False)>
        Public Property OtrosPagos As NominaOtroPago()
        <XmlArrayItem("Incapacidad", IsNullable:=False)>
        Public Property Incapacidades As NominaIncapacidad()

        <XmlAttribute()> Public Property Version As String = "1.2"
        <XmlAttribute()> Public Property TipoNomina As c_TipoNomina
        <XmlAttribute(DataType:="date")> Public Property FechaPago As Date
        <XmlAttribute(DataType:="date")> Public Property FechaInicialPago As Date
        <XmlAttribute(DataType:="date")> Public Property FechaFinalPago As Date
        <XmlAttribute()> Public Property NumDiasPagados As Decimal
        <XmlAttribute()> Public Property TotalPercepciones As Decimal
        <XmlIgnore()> Public Property TotalPercepcionesSpecified As Boolean
        <XmlAttribute()> Public Property TotalDeducciones As Decimal
        <XmlIgnore()> Public Property TotalDeduccionesSpecified As Boolean
        <XmlAttribute()> Public Property TotalOtrosPagos As Decimal
        <XmlIgnore()> Public Property TotalOtrosPagosSpecified As Boolean
    End Class

End Namespace
