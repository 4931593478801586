' Maps the leyendasFiscales complement to XML through XmlSerializer. A LeyendasFiscales root holds
' a version attribute, a fixed xsi:schemaLocation and an array of LeyendasFiscalesLeyenda items,
' each written as a Leyenda child with three string attributes. The constructor presets version to
' 1.0. A null Leyenda array writes a root with no children, and a null string on an item drops
' that attribute.
Imports System.Xml.Serialization
Imports System.ComponentModel

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/leyendasFiscales"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.sat.gob.mx/leyendasFiscales", IsNullable:=false)>  _
Public Class LeyendasFiscales
    
    ''' <summary>
    ''' Items are emitted in array order as sibling Leyenda elements with no wrapping element. An
    ''' empty array, like a null one, yields none.
    ''' </summary>
    Private leyendaField() As LeyendasFiscalesLeyenda
    
    Private versionField As String
    
    Public Sub New()
        MyBase.New
        Me.versionField = "1.0"
    End Sub
    
    ''' <summary>
    ''' The empty setter lets the serializer treat this as read/write, but output always carries the
    ''' same constant.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(AttributeName:="schemaLocation", [Namespace]:="http://www.w3.org/2001/XMLSchema-instance")>  _
    Public Property SchemaLocation() As String
        Get
            Return "http://www.sat.gob.mx/leyendasFiscales http://www.sat.gob.mx/sitio_internet/cfd/leyendasFiscales/leyendasFisc.xsd"
        End Get
        Set
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Leyenda")>  _
    Public Property Leyenda() As LeyendasFiscalesLeyenda()
        Get
            Return Me.leyendaField
        End Get
        Set
            Me.leyendaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The lowercase property name gives a lowercase version attribute, unlike the Version
    ''' attribute on the other complement roots.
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
End Class

''' <summary>
''' The lowercase property names below become the attribute names verbatim: disposicionFiscal, norma
''' and textoLeyenda.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/leyendasFiscales")>  _
Public Class LeyendasFiscalesLeyenda
    
    Private disposicionFiscalField As String
    
    Private normaField As String
    
    Private textoLeyendaField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property disposicionFiscal() As String
        Get
            Return Me.disposicionFiscalField
        End Get
        Set
            Me.disposicionFiscalField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property norma() As String
        Get
            Return Me.normaField
        End Get
        Set
            Me.normaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property textoLeyenda() As String
        Get
            Return Me.textoLeyendaField
        End Get
        Set
            Me.textoLeyendaField = value
        End Set
    End Property
End Class
