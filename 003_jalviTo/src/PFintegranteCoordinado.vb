' Maps the pfic complement root to XML through XmlSerializer as a single element whose values are
' all attributes, plus a fixed xsi:schemaLocation. The constructor presets version to 1.0, and the
' other string attributes are left out of the output while they are Nothing.
Imports System.Xml.Serialization
Imports System.ComponentModel

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/pfic"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.sat.gob.mx/pfic", IsNullable:=false)>  _
Public Class PFintegranteCoordinado
    
    Private versionField As String
    
    Private claveVehicularField As String
    
    Private placaField As String
    
    Private rFCPFField As String
    
    Public Sub New()
        MyBase.New
        Me.versionField = "1.0"
    End Sub
    
    ''' <summary>
    ''' The getter always returns the same constant and the setter ignores its input, so every
    ''' serialized root carries identical schemaLocation text regardless of what was read in.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(AttributeName:="schemaLocation", [Namespace]:="http://www.w3.org/2001/XMLSchema-instance")>  _
    Public Property SchemaLocation() As String
        Get
            Return "http://www.sat.gob.mx/pfic http://www.sat.gob.mx/sitio_internet/cfd/pfic/pfic.xsd"
        End Get
        Set
        End Set
    End Property

    ''' <summary>
    ''' The lowercase property name is used verbatim as the attribute name, so the XML attribute is
    ''' version, not Version.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ClaveVehicular() As String
        Get
            Return Me.claveVehicularField
        End Get
        Set
            Me.claveVehicularField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Placa() As String
        Get
            Return Me.placaField
        End Get
        Set
            Me.placaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property RFCPF() As String
        Get
            Return Me.rFCPFField
        End Get
        Set
            Me.rFCPFField = value
        End Set
    End Property
End Class
