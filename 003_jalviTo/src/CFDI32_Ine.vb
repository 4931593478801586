' Maps the INE complement to and from XML through XmlSerializer. An INE root carries its
' attributes and an array of INEEntidad children, and each INEEntidad carries an array of
' INEEntidadContabilidad children. The classes only hold values in backing fields, and the
' serializer reads each property's attributes to decide whether it becomes an XML attribute or a
' repeated child element. Each optional value-type attribute has an XmlIgnore'd ...Specified flag
' that must be True for the value to be written, and the serializer sets that flag when it reads
' the value back.
Imports System.Xml.Serialization
Imports System.ComponentModel

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/ine"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.sat.gob.mx/ine", IsNullable:=false)>  _
Public Class INE
    
    ''' <summary>
    ''' Nothing by default, in which case no Entidad elements are written. Otherwise each array item
    ''' becomes one Entidad element directly under the root, with no wrapping list element.
    ''' </summary>
    Private entidadField() As INEEntidad
    
    Private versionField As String
    
    Private tipoProcesoField As INETipoProceso
    
    Private tipoComiteField As INETipoComite
    
    ''' <summary>
    ''' False by default, so TipoComite is left out of the XML until a caller sets
    ''' TipoComiteSpecified to True, whatever tipoComiteField holds.
    ''' </summary>
    Private tipoComiteFieldSpecified As Boolean
    
    Private idContabilidadField As Integer
    
    ''' <summary>
    ''' Plays the same role for IdContabilidad: while it is False, the attribute is omitted whether
    ''' the number is 0 or anything else.
    ''' </summary>
    Private idContabilidadFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Preset so a new INE serializes as version 1.1 without the caller setting it. When
        ' reading, the serializer overwrites it only if the document has a Version attribute.
        Me.versionField = "1.1"
    End Sub
    
    ''' <summary>
    ''' Written as xsi:schemaLocation on the root. The getter always returns the same constant and
    ''' the setter discards its input, so a schemaLocation read from a document never changes what
    ''' is written back. The empty setter keeps the property read/write, which XmlSerializer
    ''' requires before it serializes a property.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(AttributeName:="schemaLocation", [Namespace]:="http://www.w3.org/2001/XMLSchema-instance")>  _
    Public Property SchemaLocation() As String
        Get
            Return "http://www.sat.gob.mx/ine http://www.sat.gob.mx/sitio_internet/cfd/ine/ine11.xsd"
        End Get
        Set
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Entidad")>  _
    Public Property Entidad() As INEEntidad()
        Get
            Return Me.entidadField
        End Get
        Set
            Me.entidadField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Has no Specified companion, so the serializer always writes this attribute, even if the
    ''' caller never assigned it.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property TipoProceso() As INETipoProceso
        Get
            Return Me.tipoProcesoField
        End Get
        Set
            Me.tipoProcesoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property TipoComite() As INETipoComite
        Get
            Return Me.tipoComiteField
        End Get
        Set
            Me.tipoComiteField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TipoComiteSpecified() As Boolean
        Get
            Return Me.tipoComiteFieldSpecified
        End Get
        Set
            Me.tipoComiteFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property IdContabilidad() As Integer
        Get
            Return Me.idContabilidadField
        End Get
        Set
            Me.idContabilidadField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IdContabilidadSpecified() As Boolean
        Get
            Return Me.idContabilidadFieldSpecified
        End Get
        Set
            Me.idContabilidadFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one Entidad element. ClaveEntidad is written only when it is non-null, and Ambito only
''' when AmbitoSpecified is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/ine")>  _
Public Class INEEntidad
    
    ''' <summary>
    ''' Each item becomes one Contabilidad child of this Entidad, in array order. A null array
    ''' writes none.
    ''' </summary>
    Private contabilidadField() As INEEntidadContabilidad
    
    Private claveEntidadField As String
    
    Private ambitoField As INEEntidadAmbito
    
    Private ambitoFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("Contabilidad")>  _
    Public Property Contabilidad() As INEEntidadContabilidad()
        Get
            Return Me.contabilidadField
        End Get
        Set
            Me.contabilidadField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ClaveEntidad() As String
        Get
            Return Me.claveEntidadField
        End Get
        Set
            Me.claveEntidadField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Ambito() As INEEntidadAmbito
        Get
            Return Me.ambitoField
        End Get
        Set
            Me.ambitoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AmbitoSpecified() As Boolean
        Get
            Return Me.ambitoFieldSpecified
        End Get
        Set
            Me.ambitoFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Describes a Contabilidad element holding only IdContabilidad. Being an Integer with no Specified
''' flag, that attribute is always written, as 0 when unset.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/ine")>  _
Public Class INEEntidadContabilidad
    
    Private idContabilidadField As Integer
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property IdContabilidad() As Integer
        Get
            Return Me.idContabilidadField
        End Get
        Set
            Me.idContabilidadField = value
        End Set
    End Property
End Class
