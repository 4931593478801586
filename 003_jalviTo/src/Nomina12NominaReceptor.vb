Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace Nomina

    ''' <summary>
    ''' The parts of the Nómina 1.2 complement that frmRecibosNomina33.AgregarComplementoNomina
    ''' fills besides those in Nomina12Nomina.vb: the employer, the employee and the perceptions.
    ''' </summary>
    Partial Public Class Nomina
        Public Property Emisor As NominaEmisor
        Public Property Receptor As NominaReceptor
        Public Property Percepciones As NominaPercepciones
    End Class

End Namespace

<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/nomina12")>
Partial Public Class NominaEmisor
    <XmlAttribute()> Public Property Curp As String
    <XmlAttribute()> Public Property RegistroPatronal As String
    <XmlAttribute()> Public Property RfcPatronOrigen As String
End Class

''' <summary>
''' The employee. Every attribute is written as text with the SAT catalog key; an attribute left
''' Nothing is not written.
''' </summary>
<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/nomina12")>
Partial Public Class NominaReceptor
    <XmlAttribute()> Public Property Curp As String
    <XmlAttribute()> Public Property NumSeguridadSocial As String
    <XmlAttribute()> Public Property FechaInicioRelLaboral As String
    <XmlAttribute("Antigüedad")> Public Property Antiguedad As String
    <XmlAttribute()> Public Property TipoContrato As String
    <XmlAttribute()> Public Property Sindicalizado As String
    <XmlAttribute()> Public Property TipoJornada As String
    <XmlAttribute()> Public Property TipoRegimen As String
    <XmlAttribute()> Public Property NumEmpleado As String
    <XmlAttribute()> Public Property Departamento As String
    <XmlAttribute()> Public Property Puesto As String
    <XmlAttribute()> Public Property RiesgoPuesto As String
    <XmlAttribute()> Public Property PeriodicidadPago As String
    <XmlAttribute()> Public Property Banco As String
    <XmlAttribute()> Public Property CuentaBancaria As String
    <XmlAttribute()> Public Property SalarioBaseCotApor As String
    <XmlAttribute()> Public Property SalarioDiarioIntegrado As String
    <XmlAttribute()> Public Property ClaveEntFed As String
End Class

<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/nomina12")>
Partial Public Class NominaPercepciones
    <XmlElement("Percepcion")> Public Property Percepcion As NominaPercepcionesPercepcion()
    <XmlAttribute()> Public Property TotalSueldos As Decimal
    <XmlIgnore()> Public Property TotalSueldosSpecified As Boolean
    <XmlAttribute()> Public Property TotalSeparacionIndemnizacion As Decimal
    <XmlIgnore()> Public Property TotalSeparacionIndemnizacionSpecified As Boolean
    <XmlAttribute()> Public Property TotalJubilacionPensionRetiro As Decimal
    <XmlIgnore()> Public Property TotalJubilacionPensionRetiroSpecified As Boolean
    <XmlAttribute()> Public Property TotalGravado As Decimal
    <XmlAttribute()> Public Property TotalExento As Decimal
End Class

<XmlType(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/nomina12")>
Partial Public Class NominaPercepcionesPercepcion
    <XmlElement("HorasExtra")> Public Property HorasExtra As NominaPercepcionesPercepcionHorasExtra()
    <XmlAttribute()> Public Property TipoPercepcion As String
    <XmlAttribute()> Public Property Clave As String
    <XmlAttribute()> Public Property Concepto As String
    <XmlAttribute()> Public Property ImporteGravado As Decimal
    <XmlAttribute()> Public Property ImporteExento As Decimal
End Class
