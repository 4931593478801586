' Represents one Impuesto element in the same namespace as the Cuerpo class, serialized by
' XmlSerializer entirely as attributes. TasadeTraslado and Importe are Decimals with no Specified
' flag, so both are always written, as 0 when unset. Importe is not derived from the rate: setting
' TasadeTraslado to 0.5 leaves Importe at whatever the caller assigned. AnyAttr holds attributes
' that match no named property.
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
Partial Public Class ReciboHonorariosInterfacturaEncabezadoImpuesto

    Private codigoMultipleField As ReciboHonorariosInterfacturaEncabezadoImpuestoCodigoMultiple

    Private impLocTrasladadoField As ReciboHonorariosInterfacturaEncabezadoImpuestoImpLocTrasladado

    Private tasadeTrasladoField As Decimal

    Private importeField As Decimal

    Private anyAttrField() As XmlAttribute

    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property CodigoMultiple() As ReciboHonorariosInterfacturaEncabezadoImpuestoCodigoMultiple
        Get
            Return Me.codigoMultipleField
        End Get
        Set
            Me.codigoMultipleField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ImpLocTrasladado() As ReciboHonorariosInterfacturaEncabezadoImpuestoImpLocTrasladado
        Get
            Return Me.impLocTrasladadoField
        End Get
        Set
            Me.impLocTrasladadoField = value
        End Set
    End Property

    ''' <summary>
    ''' Always emitted as an attribute, so a rate left unset is written as 0 rather than omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property TasadeTraslado() As Decimal
        Get
            Return Me.tasadeTrasladoField
        End Get
        Set
            Me.tasadeTrasladoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Importe() As Decimal
        Get
            Return Me.importeField
        End Get
        Set
            Me.importeField = value
        End Set
    End Property

    ''' <summary>
    ''' Handles open attributes the same way as the Cuerpo class. Unmatched attributes are collected
    ''' here on read and written back on serialize, so their names and values pass through
    ''' unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
    Public Property AnyAttr() As XmlAttribute()
        Get
            Return Me.anyAttrField
        End Get
        Set
            Me.anyAttrField = value
        End Set
    End Property
End Class
