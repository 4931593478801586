' Plain data classes that XmlSerializer maps to and from XML; each property is stored and returned
' exactly as given, with no validation or arithmetic. Scalar values become XML attributes, the two
' object-typed properties of NominaOtroPago become nested child elements, and NominaDeducciones
' holds its NominaDeduccionesDeduccion items as repeated child elements. Several optional Decimal
' attributes pair with a Boolean Specified property that the serializer reads to decide whether to
' write the attribute at all. Those flags are set independently of the values, so callers must set
' both. The classes are Partial, so other declarations may add members to them.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.CodeDom.Compiler

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/nomina12")>  _
Partial Public Class NominaPercepcionesPercepcionAccionesOTitulos
    
    ''' <summary>
    ''' Backing store for ValorMercado. With no companion Specified flag, this Decimal is written as
    ''' an attribute on every serialization, so an instance that was never filled in still emits 0.
    ''' </summary>
    Private valorMercadoField As Decimal
    
    Private precioAlOtorgarseField As Decimal
    
    ''' <summary>
    ''' Maps to an attribute of the same name. The serializer formats Decimal with invariant culture
    ''' and keeps its scale, so 1234.50 is written as 1234.50 whatever the thread culture is.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ValorMercado() As Decimal
        Get
            Return Me.valorMercadoField
        End Get
        Set
            Me.valorMercadoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property PrecioAlOtorgarse() As Decimal
        Get
            Return Me.precioAlOtorgarseField
        End Get
        Set
            Me.precioAlOtorgarseField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/nomina12")>  _
Partial Public Class NominaPercepcionesPercepcionHorasExtra
    
    ''' <summary>
    ''' Dias and HorasExtra are Integer, so reading fails on attribute text that is not a whole
    ''' number within Int32 range, such as 2.5.
    ''' </summary>
    Private diasField As Integer
    
    ''' <summary>
    ''' Enum-typed value. The serializer writes the member's name, or its XmlEnum text if it has
    ''' one, and reading fails if the attribute text matches no member.
    ''' </summary>
    Private tipoHorasField As c_TipoHoras
    
    Private horasExtraField As Integer
    
    ''' <summary>
    ''' Always written, like every member of this class, because none of them has a Specified flag.
    ''' </summary>
    Private importePagadoField As Decimal
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Dias() As Integer
        Get
            Return Me.diasField
        End Get
        Set
            Me.diasField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property TipoHoras() As c_TipoHoras
        Get
            Return Me.tipoHorasField
        End Get
        Set
            Me.tipoHorasField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property HorasExtra() As Integer
        Get
            Return Me.horasExtraField
        End Get
        Set
            Me.horasExtraField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ImportePagado() As Decimal
        Get
            Return Me.importePagadoField
        End Get
        Set
            Me.importePagadoField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/nomina12")>  _
Partial Public Class NominaPercepcionesJubilacionPensionRetiro
    
    ''' <summary>
    ''' TotalUnaExhibicion, TotalParcialidad and MontoDiario each pair with a Specified flag that
    ''' XmlSerializer finds by its name suffix. Each of these attributes is written only when its
    ''' flag is True.
    ''' </summary>
    Private totalUnaExhibicionField As Decimal
    
    ''' <summary>
    ''' Starts False, and setting TotalUnaExhibicion does not change it. A value of 5000 with the
    ''' flag False produces no attribute, while a value of 0 with the flag True writes 0.
    ''' </summary>
    Private totalUnaExhibicionFieldSpecified As Boolean
    
    Private totalParcialidadField As Decimal
    
    Private totalParcialidadFieldSpecified As Boolean
    
    Private montoDiarioField As Decimal
    
    Private montoDiarioFieldSpecified As Boolean
    
    ''' <summary>
    ''' IngresoAcumulable and IngresoNoAcumulable have no flag, so both attributes appear in every
    ''' serialized instance, even when they were never set.
    ''' </summary>
    Private ingresoAcumulableField As Decimal
    
    Private ingresoNoAcumulableField As Decimal
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property TotalUnaExhibicion() As Decimal
        Get
            Return Me.totalUnaExhibicionField
        End Get
        Set
            Me.totalUnaExhibicionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. On reading, the serializer sets the flag
    ''' True when the matching attribute is present, which is how a caller can tell a missing
    ''' attribute from an explicit 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalUnaExhibicionSpecified() As Boolean
        Get
            Return Me.totalUnaExhibicionFieldSpecified
        End Get
        Set
            Me.totalUnaExhibicionFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Optional attribute; it is emitted only together with TotalParcialidadSpecified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property TotalParcialidad() As Decimal
        Get
            Return Me.totalParcialidadField
        End Get
        Set
            Me.totalParcialidadField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same pairing as TotalUnaExhibicionSpecified; it must be set by hand before serializing a
    ''' value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalParcialidadSpecified() As Boolean
        Get
            Return Me.totalParcialidadFieldSpecified
        End Get
        Set
            Me.totalParcialidadFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Optional attribute gated by MontoDiarioSpecified; reading an element without it leaves the
    ''' value 0 and the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property MontoDiario() As Decimal
        Get
            Return Me.montoDiarioField
        End Get
        Set
            Me.montoDiarioField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Companion flag for MontoDiario; it is not derived from the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MontoDiarioSpecified() As Boolean
        Get
            Return Me.montoDiarioFieldSpecified
        End Get
        Set
            Me.montoDiarioFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property IngresoAcumulable() As Decimal
        Get
            Return Me.ingresoAcumulableField
        End Get
        Set
            Me.ingresoAcumulableField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property IngresoNoAcumulable() As Decimal
        Get
            Return Me.ingresoNoAcumulableField
        End Get
        Set
            Me.ingresoNoAcumulableField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/nomina12")>  _
Partial Public Class NominaPercepcionesSeparacionIndemnizacion
    
    ''' <summary>
    ''' None of this class's five values has a Specified flag, so every attribute is written each
    ''' time, with 0 for unset Decimals and Integers.
    ''' </summary>
    Private totalPagadoField As Decimal
    
    Private numAñosServicioField As Integer
    
    Private ultimoSueldoMensOrdField As Decimal
    
    Private ingresoAcumulableField As Decimal
    
    Private ingresoNoAcumulableField As Decimal
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property TotalPagado() As Decimal
        Get
            Return Me.totalPagadoField
        End Get
        Set
            Me.totalPagadoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The attribute name is taken from the property name, including the ñ, which XML names allow;
    ''' renaming the property changes the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property NumAñosServicio() As Integer
        Get
            Return Me.numAñosServicioField
        End Get
        Set
            Me.numAñosServicioField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property UltimoSueldoMensOrd() As Decimal
        Get
            Return Me.ultimoSueldoMensOrdField
        End Get
        Set
            Me.ultimoSueldoMensOrdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property IngresoAcumulable() As Decimal
        Get
            Return Me.ingresoAcumulableField
        End Get
        Set
            Me.ingresoAcumulableField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property IngresoNoAcumulable() As Decimal
        Get
            Return Me.ingresoNoAcumulableField
        End Get
        Set
            Me.ingresoNoAcumulableField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/nomina12")>  _
Partial Public Class NominaDeducciones
    
    ''' <summary>
    ''' Nothing until assigned. Serializing Nothing or an empty array writes no Deduccion elements.
    ''' </summary>
    Private deduccionField() As NominaDeduccionesDeduccion
    
    ''' <summary>
    ''' Each total here is stored as supplied; nothing in this class sums the Importe values of the
    ''' Deduccion items.
    ''' </summary>
    Private totalOtrasDeduccionesField As Decimal
    
    ''' <summary>
    ''' Gates the TotalOtrasDeducciones attribute; False, the default, omits it even when the total
    ''' is nonzero.
    ''' </summary>
    Private totalOtrasDeduccionesFieldSpecified As Boolean
    
    Private totalImpuestosRetenidosField As Decimal
    
    ''' <summary>
    ''' Gates TotalImpuestosRetenidos in the same way; both flags must be set separately from their
    ''' values.
    ''' </summary>
    Private totalImpuestosRetenidosFieldSpecified As Boolean
    
    ''' <summary>
    ''' Naming XmlElement with no array wrapper makes each item a sibling Deduccion element directly
    ''' inside this element, in array order. For example, three items give three consecutive
    ''' Deduccion elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Deduccion")>  _
    Public Property Deduccion() As NominaDeduccionesDeduccion()
        Get
            Return Me.deduccionField
        End Get
        Set
            Me.deduccionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this value alone is not enough to write it; TotalOtrasDeduccionesSpecified must also
    ''' be True.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property TotalOtrasDeducciones() As Decimal
        Get
            Return Me.totalOtrasDeduccionesField
        End Get
        Set
            Me.totalOtrasDeduccionesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalOtrasDeduccionesSpecified() As Boolean
        Get
            Return Me.totalOtrasDeduccionesFieldSpecified
        End Get
        Set
            Me.totalOtrasDeduccionesFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property TotalImpuestosRetenidos() As Decimal
        Get
            Return Me.totalImpuestosRetenidosField
        End Get
        Set
            Me.totalImpuestosRetenidosField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalImpuestosRetenidosSpecified() As Boolean
        Get
            Return Me.totalImpuestosRetenidosFieldSpecified
        End Get
        Set
            Me.totalImpuestosRetenidosFieldSpecified = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/nomina12")>  _
Partial Public Class NominaDeduccionesDeduccion
    
    ''' <summary>
    ''' String attributes left as Nothing are omitted from the output. Importe, a Decimal, is always
    ''' written.
    ''' </summary>
    Private tipoDeduccionField As String
    
    Private claveField As String
    
    Private conceptoField As String
    
    Private importeField As Decimal
    
    ''' <summary>
    ''' No length or pattern check happens here; any assigned text is written as-is, with XML
    ''' escaping applied by the serializer.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property TipoDeduccion() As String
        Get
            Return Me.tipoDeduccionField
        End Get
        Set
            Me.tipoDeduccionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Clave() As String
        Get
            Return Me.claveField
        End Get
        Set
            Me.claveField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Concepto() As String
        Get
            Return Me.conceptoField
        End Get
        Set
            Me.conceptoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written on every serialization; an unset Importe appears as 0.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Importe() As Decimal
        Get
            Return Me.importeField
        End Get
        Set
            Me.importeField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/nomina12")>  _
Partial Public Class NominaOtroPago
    
    ''' <summary>
    ''' Holds an optional nested object; Nothing means no child element is written for it.
    ''' </summary>
    Private subsidioAlEmpleoField As NominaOtroPagoSubsidioAlEmpleo
    
    ''' <summary>
    ''' Same pattern as subsidioAlEmpleoField. Both children may be present, absent or mixed,
    ''' because nothing here enforces a choice between them.
    ''' </summary>
    Private compensacionSaldosAFavorField As NominaOtroPagoCompensacionSaldosAFavor
    
    Private tipoOtroPagoField As String
    
    Private claveField As String
    
    Private conceptoField As String
    
    Private importeField As Decimal
    
    ''' <summary>
    ''' With no XML attribute, the serializer maps this property to a child element named
    ''' SubsidioAlEmpleo, not to an attribute.
    ''' </summary>
    Public Property SubsidioAlEmpleo() As NominaOtroPagoSubsidioAlEmpleo
        Get
            Return Me.subsidioAlEmpleoField
        End Get
        Set
            Me.subsidioAlEmpleoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Also a child element, named after the property. On reading, the object is created only if
    ''' that element appears in the input.
    ''' </summary>
    Public Property CompensacionSaldosAFavor() As NominaOtroPagoCompensacionSaldosAFavor
        Get
            Return Me.compensacionSaldosAFavorField
        End Get
        Set
            Me.compensacionSaldosAFavorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like Clave and Concepto, it is omitted when Nothing and written verbatim otherwise.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property TipoOtroPago() As String
        Get
            Return Me.tipoOtroPagoField
        End Get
        Set
            Me.tipoOtroPagoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Clave() As String
        Get
            Return Me.claveField
        End Get
        Set
            Me.claveField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Concepto() As String
        Get
            Return Me.conceptoField
        End Get
        Set
            Me.conceptoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Always written, so an OtroPago whose Importe was never set still carries 0.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Importe() As Decimal
        Get
            Return Me.importeField
        End Get
        Set
            Me.importeField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/nomina12")>  _
Partial Public Class NominaOtroPagoSubsidioAlEmpleo
    
    ''' <summary>
    ''' Sole value of this child element; it is always written whenever the enclosing
    ''' SubsidioAlEmpleo object is not Nothing.
    ''' </summary>
    Private subsidioCausadoField As Decimal
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property SubsidioCausado() As Decimal
        Get
            Return Me.subsidioCausadoField
        End Get
        Set
            Me.subsidioCausadoField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/nomina12")>  _
Partial Public Class NominaOtroPagoCompensacionSaldosAFavor
    
    Private saldoAFavorField As Decimal
    
    ''' <summary>
    ''' A Short limits this attribute to -32768 through 32767. Reading a value such as 40000, or
    ''' non-integer text, fails deserialization.
    ''' </summary>
    Private añoField As Short
    
    ''' <summary>
    ''' Always written, like SaldoAFavor, whenever the enclosing object exists.
    ''' </summary>
    Private remanenteSalFavField As Decimal
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property SaldoAFavor() As Decimal
        Get
            Return Me.saldoAFavorField
        End Get
        Set
            Me.saldoAFavorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The attribute name includes ñ, taken from the property name; changing the property name
    ''' changes the XML contract.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Año() As Short
        Get
            Return Me.añoField
        End Get
        Set
            Me.añoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property RemanenteSalFav() As Decimal
        Get
            Return Me.remanenteSalFavField
        End Get
        Set
            Me.remanenteSalFavField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/nomina12")>  _
Partial Public Class NominaIncapacidad
    
    ''' <summary>
    ''' Integer attribute with no flag, written on every serialization even when 0.
    ''' </summary>
    Private diasIncapacidadField As Integer
    
    ''' <summary>
    ''' Enum attribute; an unset field holds the enum's zero value, which is written as whatever
    ''' member has that value.
    ''' </summary>
    Private tipoIncapacidadField As c_TipoIncapacidad
    
    Private importeMonetarioField As Decimal
    
    ''' <summary>
    ''' Gates ImporteMonetario. It starts False, so the amount is left out of the XML unless a
    ''' caller or the deserializer sets this flag.
    ''' </summary>
    Private importeMonetarioFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property DiasIncapacidad() As Integer
        Get
            Return Me.diasIncapacidadField
        End Get
        Set
            Me.diasIncapacidadField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property TipoIncapacidad() As c_TipoIncapacidad
        Get
            Return Me.tipoIncapacidadField
        End Get
        Set
            Me.tipoIncapacidadField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Optional attribute; its value only reaches the XML when ImporteMonetarioSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ImporteMonetario() As Decimal
        Get
            Return Me.importeMonetarioField
        End Get
        Set
            Me.importeMonetarioField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden from the XML by XmlIgnore. After reading, it is True only when the input carried an
    ''' ImporteMonetario attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ImporteMonetarioSpecified() As Boolean
        Get
            Return Me.importeMonetarioFieldSpecified
        End Get
        Set
            Me.importeMonetarioFieldSpecified = value
        End Set
    End Property
End Class
