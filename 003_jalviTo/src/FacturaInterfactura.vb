' Describes, for XmlSerializer, a namespace-qualified invoice document whose root holds Emisor,
' Receptor and Encabezado child elements and a TipoDocumento attribute. Emisor and Receptor each
' map a single RI attribute. Encabezado carries nearly all the invoice data as attributes, plus
' repeated Impuesto and Cuerpo child elements. Every class has an AnyAttr array, so attributes the
' model does not name survive a read and are written back on the next write. Several optional
' attributes are paired with Boolean Specified properties, and those flags, not the values, decide
' whether the attributes appear.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization
Imports System
Imports System.Diagnostics
Imports System.ComponentModel

''' <summary>
''' The root and every nested class declare the same target namespace, so elements are written
''' qualified by it; the mapped attributes stay unqualified.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="https://www.interfactura.com/Schemas/Documentos"), _
 Global.System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.interfactura.com/Schemas/Documentos", IsNullable:=False)> _
Public Class FacturaInterfactura

    Private emisorField As FacturaInterfacturaEmisor

    Private receptorField As FacturaInterfacturaReceptor

    Private encabezadoField As FacturaInterfacturaEncabezado

    Private tipoDocumentoField As t_TipoDocumento

    ''' <summary>
    ''' On deserialization this is filled with each root attribute that no other member maps, and it
    ''' is written back on serialization. It stays Nothing when there were no such attributes.
    ''' </summary>
    Private anyAttrField() As System.Xml.XmlAttribute

    Public Property Emisor() As FacturaInterfacturaEmisor
        Get
            Return Me.emisorField
        End Get
        Set(ByVal value As FacturaInterfacturaEmisor)
            Me.emisorField = value
        End Set
    End Property

    Public Property Receptor() As FacturaInterfacturaReceptor
        Get
            Return Me.receptorField
        End Get
        Set(ByVal value As FacturaInterfacturaReceptor)
            Me.receptorField = value
        End Set
    End Property

    Public Property Encabezado() As FacturaInterfacturaEncabezado
        Get
            Return Me.encabezadoField
        End Get
        Set(ByVal value As FacturaInterfacturaEncabezado)
            Me.encabezadoField = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to an attribute on the root element, written alongside any entries held in AnyAttr.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property TipoDocumento() As t_TipoDocumento
        Get
            Return Me.tipoDocumentoField
        End Get
        Set(ByVal value As t_TipoDocumento)
            Me.tipoDocumentoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAnyAttributeAttribute()> _
    Public Property AnyAttr() As System.Xml.XmlAttribute()
        Get
            Return Me.anyAttrField
        End Get
        Set(ByVal value As System.Xml.XmlAttribute())
            Me.anyAttrField = value
        End Set
    End Property

End Class

''' <summary>
''' Only RI is mapped. Any child elements found inside Emisor when reading are ignored by the
''' serializer rather than stored.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="https://www.interfactura.com/Schemas/Documentos")> _
Public Class FacturaInterfacturaEmisor

    Private riField As String

    Private anyAttrField() As System.Xml.XmlAttribute

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property RI() As String
        Get
            Return Me.riField
        End Get
        Set(ByVal value As String)
            Me.riField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAnyAttributeAttribute()> _
    Public Property AnyAttr() As System.Xml.XmlAttribute()
        Get
            Return Me.anyAttrField
        End Get
        Set(ByVal value As System.Xml.XmlAttribute())
            Me.anyAttrField = value
        End Set
    End Property

End Class

''' <summary>
''' Mirrors Emisor member for member but is a separate type, so an Emisor instance cannot be
''' assigned to Receptor or the other way round.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="https://www.interfactura.com/Schemas/Documentos")> _
Public Class FacturaInterfacturaReceptor

    Private riField As String

    Private anyAttrField() As System.Xml.XmlAttribute

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property RI() As String
        Get
            Return Me.riField
        End Get
        Set(ByVal value As String)
            Me.riField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAnyAttributeAttribute()> _
    Public Property AnyAttr() As System.Xml.XmlAttribute()
        Get
            Return Me.anyAttrField
        End Get
        Set(ByVal value As System.Xml.XmlAttribute())
            Me.anyAttrField = value
        End Set
    End Property

End Class

''' <summary>
''' Apart from Impuesto and Cuerpo, every member maps to an attribute of the Encabezado element, so
''' Encabezado's content consists only of those two repeated child elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="https://www.interfactura.com/Schemas/Documentos")> _
Public Class FacturaInterfacturaEncabezado

    Private impuestoField() As FacturaInterfacturaEncabezadoImpuesto

    Private cuerpoField() As FacturaInterfacturaEncabezadoCuerpo

    Private formaDePagoField As String

    Private subTotalField As Decimal

    Private iVAPCTField As Decimal

    Private ivaField As Decimal

    Private iSRPCTField As Decimal

    ''' <summary>
    ''' Defaults to False, so ISRPCT stays out of the output until this is set to True, whatever
    ''' value ISRPCT holds. The other Specified fields behave the same way for their own members.
    ''' </summary>
    Private iSRPCTFieldSpecified As Boolean

    Private iSRField As Decimal

    Private iSRFieldSpecified As Boolean

    Private ivaRetPCTField As Decimal

    Private ivaRetPCTFieldSpecified As Boolean

    Private ivaRetField As Decimal

    Private ivaRetFieldSpecified As Boolean

    Private totalField As Decimal

    Private monedaField As FacturaInterfacturaEncabezadoMoneda

    Private condicionPagoField As String

    Private folioReferenciaField As String

    Private observacionesField As String

    Private descuentoField As Decimal

    Private descuentoFieldSpecified As Boolean

    Private deducibleField As Decimal

    Private procesoIdField As FacturaInterfacturaEncabezadoProcesoId

    Private folioPrefacturaField As String

    Private fechaPrefacturaField As String

    Private importeNetoField As Decimal

    Private importeBrutoField As Decimal

    Private importeConLetraField As String

    Private tipoFacturacionField As FacturaInterfacturaEncabezadoTipoFacturacion

    Private tipoFacturacionFieldSpecified As Boolean

    Private siniestroField As String

    Private riesgoField As String

    Private lesionadoField As String

    Private modeloAutomovilField As String

    Private placasAutomovilField As String

    Private marcaField As String

    Private tipoField As String

    Private anoAutomovilField As String

    Private numPolizaField As String

    Private numAutorizacionField As String

    Private tipoComprobanteField As String

    Private anyAttrField() As System.Xml.XmlAttribute

    ''' <summary>
    ''' There is no wrapper element, so each array entry becomes an Impuesto element directly under
    ''' Encabezado. Two entries give two sibling Impuesto elements, written before any Cuerpo
    ''' elements because of declaration order. Both Nothing and an empty array produce no Impuesto
    ''' elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Impuesto")> _
    Public Property Impuesto() As FacturaInterfacturaEncabezadoImpuesto()
        Get
            Return Me.impuestoField
        End Get
        Set(ByVal value As FacturaInterfacturaEncabezadoImpuesto())
            Me.impuestoField = value
        End Set
    End Property

    ''' <summary>
    ''' Written the same way as Impuesto: one Cuerpo element per entry, directly under Encabezado,
    ''' in array order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Cuerpo")> _
    Public Property Cuerpo() As FacturaInterfacturaEncabezadoCuerpo()
        Get
            Return Me.cuerpoField
        End Get
        Set(ByVal value As FacturaInterfacturaEncabezadoCuerpo())
            Me.cuerpoField = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute name comes from the property name exactly, so this attribute and
    ''' importeConLetra are written starting with a lowercase letter. Renaming either property
    ''' renames its attribute and breaks documents that expect the old name.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property formaDePago() As String
        Get
            Return Me.formaDePagoField
        End Get
        Set(ByVal value As String)
            Me.formaDePagoField = value
        End Set
    End Property

    ''' <summary>
    ''' Has no Specified flag, so it is always written, as 0 if never assigned. SubTotal, IVAPCT,
    ''' Iva, Total, Deducible, ImporteNeto and ImporteBruto all behave this way and cannot be
    ''' omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property SubTotal() As Decimal
        Get
            Return Me.subTotalField
        End Get
        Set(ByVal value As Decimal)
            Me.subTotalField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property IVAPCT() As Decimal
        Get
            Return Me.iVAPCTField
        End Get
        Set(ByVal value As Decimal)
            Me.iVAPCTField = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given; nothing derives it from SubTotal and IVAPCT. For example, SubTotal 100 with
    ''' IVAPCT 16 leaves Iva at 0 until the caller assigns a value.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Iva() As Decimal
        Get
            Return Me.ivaField
        End Get
        Set(ByVal value As Decimal)
            Me.ivaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ISRPCT() As Decimal
        Get
            Return Me.iSRPCTField
        End Get
        Set(ByVal value As Decimal)
            Me.iSRPCTField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer recognizes the Specified
    ''' suffix: it writes ISRPCT only when this flag is True, and on read it sets the flag to True
    ''' when the attribute is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ISRPCTSpecified() As Boolean
        Get
            Return Me.iSRPCTFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.iSRPCTFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' For example, setting ISR to 125.50 while ISRSpecified stays False yields no ISR attribute at
    ''' all; both must be set for the attribute to appear.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ISR() As Decimal
        Get
            Return Me.iSRField
        End Get
        Set(ByVal value As Decimal)
            Me.iSRField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ISRSpecified() As Boolean
        Get
            Return Me.iSRFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.iSRFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading a document that lacks this attribute leaves IvaRetPCT at 0 and IvaRetPCTSpecified
    ''' False. The flag is how an absent value is told apart from an explicit 0.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property IvaRetPCT() As Decimal
        Get
            Return Me.ivaRetPCTField
        End Get
        Set(ByVal value As Decimal)
            Me.ivaRetPCTField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property IvaRetPCTSpecified() As Boolean
        Get
            Return Me.ivaRetPCTFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.ivaRetPCTFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property IvaRet() As Decimal
        Get
            Return Me.ivaRetField
        End Get
        Set(ByVal value As Decimal)
            Me.ivaRetField = value
        End Set
    End Property

    ''' <summary>
    ''' Independent of IvaRetPCTSpecified, so IvaRet can be emitted without IvaRetPCT, or the other
    ''' way round.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property IvaRetSpecified() As Boolean
        Get
            Return Me.ivaRetFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.ivaRetFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Not derived from SubTotal, Iva, ISR, IvaRet or Descuento; whatever value is assigned is
    ''' written as is.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Total() As Decimal
        Get
            Return Me.totalField
        End Get
        Set(ByVal value As Decimal)
            Me.totalField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Moneda() As FacturaInterfacturaEncabezadoMoneda
        Get
            Return Me.monedaField
        End Get
        Set(ByVal value As FacturaInterfacturaEncabezadoMoneda)
            Me.monedaField = value
        End Set
    End Property

    ''' <summary>
    ''' String attributes such as this one are omitted when Nothing and written with an empty value
    ''' when set to an empty string.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property CondicionPago() As String
        Get
            Return Me.condicionPagoField
        End Get
        Set(ByVal value As String)
            Me.condicionPagoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property FolioReferencia() As String
        Get
            Return Me.folioReferenciaField
        End Get
        Set(ByVal value As String)
            Me.folioReferenciaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Observaciones() As String
        Get
            Return Me.observacionesField
        End Get
        Set(ByVal value As String)
            Me.observacionesField = value
        End Set
    End Property

    ''' <summary>
    ''' With DescuentoSpecified False, a non-zero Descuento is silently dropped from the output, so
    ''' code that sets a discount must also set the flag.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Descuento() As Decimal
        Get
            Return Me.descuentoField
        End Get
        Set(ByVal value As Decimal)
            Me.descuentoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property DescuentoSpecified() As Boolean
        Get
            Return Me.descuentoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.descuentoFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike Descuento, this has no Specified flag, so it always appears, as 0 when unused.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Deducible() As Decimal
        Get
            Return Me.deducibleField
        End Get
        Set(ByVal value As Decimal)
            Me.deducibleField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ProcesoId() As FacturaInterfacturaEncabezadoProcesoId
        Get
            Return Me.procesoIdField
        End Get
        Set(ByVal value As FacturaInterfacturaEncabezadoProcesoId)
            Me.procesoIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property FolioPrefactura() As String
        Get
            Return Me.folioPrefacturaField
        End Get
        Set(ByVal value As String)
            Me.folioPrefacturaField = value
        End Set
    End Property

    ''' <summary>
    ''' Held as String, so no date conversion or format check takes place; the text is written
    ''' exactly as stored.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property FechaPrefactura() As String
        Get
            Return Me.fechaPrefacturaField
        End Get
        Set(ByVal value As String)
            Me.fechaPrefacturaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ImporteNeto() As Decimal
        Get
            Return Me.importeNetoField
        End Get
        Set(ByVal value As Decimal)
            Me.importeNetoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ImporteBruto() As Decimal
        Get
            Return Me.importeBrutoField
        End Get
        Set(ByVal value As Decimal)
            Me.importeBrutoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property importeConLetra() As String
        Get
            Return Me.importeConLetraField
        End Get
        Set(ByVal value As String)
            Me.importeConLetraField = value
        End Set
    End Property

    ''' <summary>
    ''' Has a Specified companion like the optional decimals, so it is written only when
    ''' TipoFacturacionSpecified is True, and reads set that flag when the attribute is present.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property TipoFacturacion() As FacturaInterfacturaEncabezadoTipoFacturacion
        Get
            Return Me.tipoFacturacionField
        End Get
        Set(ByVal value As FacturaInterfacturaEncabezadoTipoFacturacion)
            Me.tipoFacturacionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property TipoFacturacionSpecified() As Boolean
        Get
            Return Me.tipoFacturacionFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.tipoFacturacionFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The string attributes from Siniestro through NumAutorizacion are all optional: each is
    ''' emitted only when it is not Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Siniestro() As String
        Get
            Return Me.siniestroField
        End Get
        Set(ByVal value As String)
            Me.siniestroField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Riesgo() As String
        Get
            Return Me.riesgoField
        End Get
        Set(ByVal value As String)
            Me.riesgoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Lesionado() As String
        Get
            Return Me.lesionadoField
        End Get
        Set(ByVal value As String)
            Me.lesionadoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ModeloAutomovil() As String
        Get
            Return Me.modeloAutomovilField
        End Get
        Set(ByVal value As String)
            Me.modeloAutomovilField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property PlacasAutomovil() As String
        Get
            Return Me.placasAutomovilField
        End Get
        Set(ByVal value As String)
            Me.placasAutomovilField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Marca() As String
        Get
            Return Me.marcaField
        End Get
        Set(ByVal value As String)
            Me.marcaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Tipo() As String
        Get
            Return Me.tipoField
        End Get
        Set(ByVal value As String)
            Me.tipoField = value
        End Set
    End Property

    ''' <summary>
    ''' The schema type is positiveInteger, but the property holds text, so this class does no
    ''' numeric or range check on the value it stores.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")> _
    Public Property AnoAutomovil() As String
        Get
            Return Me.anoAutomovilField
        End Get
        Set(ByVal value As String)
            Me.anoAutomovilField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property NumPoliza() As String
        Get
            Return Me.numPolizaField
        End Get
        Set(ByVal value As String)
            Me.numPolizaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property NumAutorizacion() As String
        Get
            Return Me.numAutorizacionField
        End Get
        Set(ByVal value As String)
            Me.numAutorizacionField = value
        End Set
    End Property

    ''' <summary>
    ''' Declared with the schema type integer yet held as String, so values are kept and written as
    ''' text, and this class never checks them as numbers.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
    Public Property TipoComprobante() As String
        Get
            Return Me.tipoComprobanteField
        End Get
        Set(ByVal value As String)
            Me.tipoComprobanteField = value
        End Set
    End Property

    ''' <summary>
    ''' Captures any attributes on Encabezado beyond the mapped ones above, so they are carried
    ''' through a read and a later write.
    ''' </summary>
    <System.Xml.Serialization.XmlAnyAttributeAttribute()> _
    Public Property AnyAttr() As System.Xml.XmlAttribute()
        Get
            Return Me.anyAttrField
        End Get
        Set(ByVal value As System.Xml.XmlAttribute())
            Me.anyAttrField = value
        End Set
    End Property

End Class

''' <summary>
''' Each instance becomes one Impuesto element whose content is entirely attributes. TasadeTraslado
''' and Importe have no Specified flags, so both are always written, as 0 if unset.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="https://www.interfactura.com/Schemas/Documentos")> _
Public Class FacturaInterfacturaEncabezadoImpuesto

    Private codigoMultipleField As FacturaInterfacturaEncabezadoImpuestoCodigoMultiple

    Private impLocTrasladadoField As FacturaInterfacturaEncabezadoImpuestoImpLocTrasladado

    Private tasadeTrasladoField As Decimal

    Private importeField As Decimal

    Private anyAttrField() As System.Xml.XmlAttribute

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property CodigoMultiple() As FacturaInterfacturaEncabezadoImpuestoCodigoMultiple
        Get
            Return Me.codigoMultipleField
        End Get
        Set(ByVal value As FacturaInterfacturaEncabezadoImpuestoCodigoMultiple)
            Me.codigoMultipleField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ImpLocTrasladado() As FacturaInterfacturaEncabezadoImpuestoImpLocTrasladado
        Get
            Return Me.impLocTrasladadoField
        End Get
        Set(ByVal value As FacturaInterfacturaEncabezadoImpuestoImpLocTrasladado)
            Me.impLocTrasladadoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property TasadeTraslado() As Decimal
        Get
            Return Me.tasadeTrasladoField
        End Get
        Set(ByVal value As Decimal)
            Me.tasadeTrasladoField = value
        End Set
    End Property

    ''' <summary>
    ''' Not computed from TasadeTraslado: setting a rate of 16 leaves Importe at 0 until the caller
    ''' assigns the amount.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Importe() As Decimal
        Get
            Return Me.importeField
        End Get
        Set(ByVal value As Decimal)
            Me.importeField = value
        End Set
    End Property

    ''' <summary>
    ''' Held per instance, so extra attributes found on different Impuesto elements stay with the
    ''' entry they were read from.
    ''' </summary>
    <System.Xml.Serialization.XmlAnyAttributeAttribute()> _
    Public Property AnyAttr() As System.Xml.XmlAttribute()
        Get
            Return Me.anyAttrField
        End Get
        Set(ByVal value As System.Xml.XmlAttribute())
            Me.anyAttrField = value
        End Set
    End Property

End Class
