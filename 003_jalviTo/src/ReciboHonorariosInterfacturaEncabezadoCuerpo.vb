' Represents a single Cuerpo element in its schema namespace, with every value carried as an XML
' attribute for XmlSerializer. Renglon and Cantidad are xsd positiveInteger and integer values
' held as Strings. PUnitario and Importe are Decimals that are always written, because they have
' no Specified flag. Nothing links the values: with Cantidad 2 and PUnitario 50, Importe stays 0
' until the caller sets it.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="https://www.interfactura.com/Schemas/Documentos")>  _
Partial Public Class ReciboHonorariosInterfacturaEncabezadoCuerpo

    Private renglonField As String

    Private cantidadField As String

    Private conceptoField As String

    Private pUnitarioField As Decimal

    Private importeField As Decimal

    Private anyAttrField() As XmlAttribute

    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>
    Public Property Renglon() As String
        Get
            Return Me.renglonField
        End Get
        Set
            Me.renglonField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>
    Public Property Cantidad() As String
        Get
            Return Me.cantidadField
        End Get
        Set
            Me.cantidadField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Concepto() As String
        Get
            Return Me.conceptoField
        End Get
        Set
            Me.conceptoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property PUnitario() As Decimal
        Get
            Return Me.pUnitarioField
        End Get
        Set
            Me.pUnitarioField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Importe() As Decimal
        Get
            Return Me.importeField
        End Get
        Set
            Me.importeField = value
        End Set
    End Property

    ''' <summary>
    ''' On read, XmlAnyAttribute collects any attribute on the element that matches none of the
    ''' named properties. On write, the array's contents are emitted back as attributes, so extra
    ''' attributes survive a round trip; Nothing adds none.
    ''' </summary>
    <System.Xml.Serialization.XmlAnyAttributeAttribute()>
    Public Property AnyAttr() As XmlAttribute()
        Get
            Return Me.anyAttrField
        End Get
        Set
            Me.anyAttrField = value
        End Set
    End Property
End Class
