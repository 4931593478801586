' Maps the pagoenespecie complement to XML through XmlSerializer as one root element with no
' children. Every value is a string attribute, written alongside a fixed xsi:schemaLocation.
' Version starts at 1.0 from the constructor. The six other attributes are written only once a
' caller assigns them a non-null string, and on reading each is filled from its matching attribute
' if that attribute is present.
Imports System.Xml.Serialization
Imports System.ComponentModel

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/pagoenespecie"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.sat.gob.mx/pagoenespecie", IsNullable:=false)>  _
Public Class PagoEnEspecie
    
    Private versionField As String
    
    Private cvePICField As String
    
    Private folioSolDonField As String
    
    Private pzaArtNombreField As String
    
    Private pzaArtTecnField As String
    
    Private pzaArtAProdField As String
    
    Private pzaArtDimField As String
    
    Public Sub New()
        MyBase.New
        ' Keeps Version at 1.0 when an input document has no Version attribute, because the
        ' serializer assigns it only when that attribute is found.
        Me.versionField = "1.0"
    End Sub
    
    ''' <summary>
    ''' Because the getter returns a constant and the setter discards its value, a schemaLocation
    ''' read from a document is thrown away, and output always carries the same text.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(AttributeName:="schemaLocation", [Namespace]:="http://www.w3.org/2001/XMLSchema-instance")>  _
    Public Property SchemaLocation() As String
        Get
            Return "http://www.sat.gob.mx/pagoenespecie http://www.sat.gob.mx/sitio_internet/cfd/pagoenespecie/pagoenespecie.xsd"
        End Get
        Set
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
    ''' These attribute names match the property names exactly, mixed case included, so renaming any
    ''' of these properties changes the XML produced and accepted.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property CvePIC() As String
        Get
            Return Me.cvePICField
        End Get
        Set
            Me.cvePICField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property FolioSolDon() As String
        Get
            Return Me.folioSolDonField
        End Get
        Set
            Me.folioSolDonField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property PzaArtNombre() As String
        Get
            Return Me.pzaArtNombreField
        End Get
        Set
            Me.pzaArtNombreField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property PzaArtTecn() As String
        Get
            Return Me.pzaArtTecnField
        End Get
        Set
            Me.pzaArtTecnField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property PzaArtAProd() As String
        Get
            Return Me.pzaArtAProdField
        End Get
        Set
            Me.pzaArtAProdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property PzaArtDim() As String
        Get
            Return Me.pzaArtDimField
        End Get
        Set
            Me.pzaArtDimField = value
        End Set
    End Property
End Class
