' Maps two XML documents, a credit note and a fee receipt, onto plain classes that XmlSerializer
' reads and writes in one schema namespace; the classes hold data only and run no logic. Each
' document root holds an issuer, a receiver and a header as child elements, plus a document-type
' attribute, and the header carries repeated line-item and tax elements and most amounts as
' attributes. Callers build the object graph and hand the root to XmlSerializer, or read XML back
' into it; nothing here checks that totals agree. Optional numeric and enum attributes come with a
' Boolean Specified companion, and the serializer writes such an attribute only when its companion
' is True. Every class also keeps an AnyAttr array so attributes the mapping does not know about
' survive a read-then-write round trip.
<Serializable(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="https://www.interfactura.com/Schemas/Documentos"), System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.interfactura.com/Schemas/Documentos", IsNullable:=False)> _
Partial Public Class NotaCreditoInterfactura

    ''' <summary>
    ''' Written as a child element named Emisor in the schema namespace; when this reference is
    ''' Nothing the serializer leaves the element out instead of writing an empty one.
    ''' </summary>
    Private emisorField As NotaCreditoInterfacturaEmisor

    ''' <summary>
    ''' Same rule as the issuer: Nothing means no Receptor element is written, and a document read
    ''' without one leaves this field as Nothing.
    ''' </summary>
    Private receptorField As NotaCreditoInterfacturaReceptor

    ''' <summary>
    ''' Holds every amount, line item and tax entry of the document, so code that reads totals must
    ''' check this for Nothing before going deeper.
    ''' </summary>
    Private encabezadoField As NotaCreditoInterfacturaEncabezado

    ''' <summary>
    ''' No TipoDocumentoSpecified companion exists, so this attribute is written on every
    ''' serialization; an instance never assigned still writes the enum's zero value rather than
    ''' omitting the attribute.
    ''' </summary>
    Private tipoDocumentoField As t_TipoDocumento

    ''' <summary>
    ''' Catch-all for attributes on the root element that match no mapped property; on read they
    ''' land here, on write each entry is emitted again as it stands.
    ''' </summary>
    Private anyAttrField() As System.Xml.XmlAttribute

    '''<remarks/>
    Public Property Emisor() As NotaCreditoInterfacturaEmisor
        Get
            Return Me.emisorField
        End Get
        Set(ByVal value As NotaCreditoInterfacturaEmisor)
            Me.emisorField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Receptor() As NotaCreditoInterfacturaReceptor
        Get
            Return Me.receptorField
        End Get
        Set(ByVal value As NotaCreditoInterfacturaReceptor)
            Me.receptorField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Encabezado() As NotaCreditoInterfacturaEncabezado
        Get
            Return Me.encabezadoField
        End Get
        Set(ByVal value As NotaCreditoInterfacturaEncabezado)
            Me.encabezadoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property TipoDocumento() As t_TipoDocumento
        Get
            Return Me.tipoDocumentoField
        End Get
        Set(ByVal value As t_TipoDocumento)
            ' The root element takes its name from the class, so renaming the class or this
            ' property changes the XML the document produces and accepts.
            Me.tipoDocumentoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAnyAttributeAttribute()> _
    Public Property AnyAttr() As System.Xml.XmlAttribute()
        Get
            Return Me.anyAttrField
        End Get
        Set(ByVal value As System.Xml.XmlAttribute())
            ' Stores the caller's array reference itself, so edits made to that array after the
            ' assignment still show up in the next serialization.
            Me.anyAttrField = value
        End Set
    End Property
End Class

'''<remarks/>
<Serializable(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="https://www.interfactura.com/Schemas/Documentos")> _
Partial Public Class NotaCreditoInterfacturaEmisor

    ''' <summary>
    ''' Sole mapped value of the issuer, written as the RI attribute; a Nothing string makes the
    ''' serializer skip the attribute, while an empty string still writes RI with no text.
    ''' </summary>
    Private riField As String

    ''' <summary>
    ''' Keeps unknown issuer attributes between a read and a later write; replacing or clearing this
    ''' array drops them from the output.
    ''' </summary>
    Private anyAttrField() As System.Xml.XmlAttribute

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property RI() As String
        Get
            Return Me.riField
        End Get
        Set(ByVal value As String)
            ' No trimming or format check happens here, so whatever text is assigned is what
            ' appears in the XML.
            Me.riField = value
        End Set
    End Property

    '''<remarks/>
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

'''<remarks/>
<Serializable(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="https://www.interfactura.com/Schemas/Documentos")> _
Partial Public Class NotaCreditoInterfacturaReceptor

    ''' <summary>
    ''' Mirrors the issuer's RI attribute but belongs to a separate type, so an issuer object cannot
    ''' be assigned here and a change to one type does not carry over to the other.
    ''' </summary>
    Private riField As String

    ''' <summary>
    ''' Unknown receptor attributes are held here the same way as for the issuer.
    ''' </summary>
    Private anyAttrField() As System.Xml.XmlAttribute

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property RI() As String
        Get
            Return Me.riField
        End Get
        Set(ByVal value As String)
            Me.riField = value
        End Set
    End Property

    '''<remarks/>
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

'''<remarks/>
<Serializable(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="https://www.interfactura.com/Schemas/Documentos")> _
Partial Public Class NotaCreditoInterfacturaEncabezado

    ''' <summary>
    ''' Each array entry is written as its own Cuerpo element directly under Encabezado, with no
    ''' wrapping list element; a Nothing array writes no Cuerpo elements at all.
    ''' </summary>
    Private cuerpoField() As NotaCreditoInterfacturaEncabezadoCuerpo

    ''' <summary>
    ''' Tax entries follow the same flat layout as the line items, as repeated Impuesto elements
    ''' after all Cuerpo elements, because elements are written in member declaration order.
    ''' </summary>
    Private impuestoField() As NotaCreditoInterfacturaEncabezadoImpuesto

    ''' <summary>
    ''' The XML attribute name comes straight from the property name, so it is formaDePago with a
    ''' lowercase first letter; changing the property's casing changes the attribute the schema
    ''' sees.
    ''' </summary>
    Private formaDePagoField As String

    ''' <summary>
    ''' Decimals with no Specified companion are always written, so an unset subtotal still appears
    ''' as 0 rather than being left out.
    ''' </summary>
    Private subTotalField As Decimal

    ''' <summary>
    ''' The percentage is stored as given; nothing multiplies it by SubTotal, so a caller setting
    ''' SubTotal 1000 and IVAPCT 16 must also set Iva to 160 itself.
    ''' </summary>
    Private iVAPCTField As Decimal

    ''' <summary>
    ''' Written on every serialization like SubTotal, and XmlSerializer formats decimals with the
    ''' invariant culture, so the separator is always a period whatever the machine's regional
    ''' settings.
    ''' </summary>
    Private ivaField As Decimal

    ''' <summary>
    ''' Optional withholding percentage; its value only reaches the XML when iSRPCTFieldSpecified is
    ''' True.
    ''' </summary>
    Private iSRPCTField As Decimal

    ''' <summary>
    ''' Companion flag read by XmlSerializer through the ISRPCTSpecified naming convention; it is
    ''' set to True on read when the attribute is present and stays False otherwise.
    ''' </summary>
    Private iSRPCTFieldSpecified As Boolean

    ''' <summary>
    ''' Setting ISR to 150.00 while ISRSpecified stays False writes no ISR attribute, and reading
    ''' that XML back gives 0 with the flag False.
    ''' </summary>
    Private iSRField As Decimal

    ''' <summary>
    ''' Must be set to True alongside ISR whenever the amount should appear in the document.
    ''' </summary>
    Private iSRFieldSpecified As Boolean

    ''' <summary>
    ''' Optional percentage paired with its own flag below; the value and the flag are independent,
    ''' so each must be set.
    ''' </summary>
    Private ivaRetPCTField As Decimal

    Private ivaRetPCTFieldSpecified As Boolean

    ''' <summary>
    ''' Optional retained amount; like the other optional decimals, a zero with its flag True is
    ''' written as 0, while a flag of False omits it entirely.
    ''' </summary>
    Private ivaRetField As Decimal

    Private ivaRetFieldSpecified As Boolean

    ''' <summary>
    ''' Always written; the class does not derive it from SubTotal, Iva, the withholdings or
    ''' Descuento, so the caller keeps it consistent.
    ''' </summary>
    Private totalField As Decimal

    ''' <summary>
    ''' Enum attribute with no Specified companion, so it is always written and an unassigned
    ''' instance writes the enum's zero value.
    ''' </summary>
    Private monedaField As NotaCreditoInterfacturaEncabezadoMoneda

    ''' <summary>
    ''' Free-text attributes like this one are omitted when Nothing and written verbatim otherwise.
    ''' </summary>
    Private condicionPagoField As String

    Private folioReferenciaField As String

    Private observacionesField As String

    ''' <summary>
    ''' Optional discount; omitted from the XML unless descuentoFieldSpecified is True.
    ''' </summary>
    Private descuentoField As Decimal

    Private descuentoFieldSpecified As Boolean

    ''' <summary>
    ''' Unlike Descuento this has no companion flag, so it is always written and defaults to 0.
    ''' </summary>
    Private deducibleField As Decimal

    ''' <summary>
    ''' Always written, since no Specified companion exists for it.
    ''' </summary>
    Private procesoIdField As NotaCreditoInterfacturaEncabezadoProcesoId

    Private folioPrefacturaField As String

    ''' <summary>
    ''' Held as plain text, so no date parsing or formatting happens here; the caller decides the
    ''' format the schema expects.
    ''' </summary>
    Private fechaPrefacturaField As String

    ''' <summary>
    ''' Both net and gross amounts are always written and neither is computed from the line items.
    ''' </summary>
    Private importeNetoField As Decimal

    Private importeBrutoField As Decimal

    ''' <summary>
    ''' Lowercase property name, so the XML attribute is importeConLetra with a lowercase first
    ''' letter.
    ''' </summary>
    Private importeConLetraField As String

    ''' <summary>
    ''' Optional enum attribute, written only when tipoFacturacionFieldSpecified is True; otherwise
    ''' the stored value is ignored on write.
    ''' </summary>
    Private tipoFacturacionField As NotaCreditoInterfacturaEncabezadoTipoFacturacion

    Private tipoFacturacionFieldSpecified As Boolean

    ''' <summary>
    ''' These text attributes have no typed format; each is written as given or skipped when
    ''' Nothing.
    ''' </summary>
    Private siniestroField As String

    Private riesgoField As String

    Private lesionadoField As String

    Private modeloAutomovilField As String

    Private placasAutomovilField As String

    Private marcaField As String

    Private tipoField As String

    ''' <summary>
    ''' Declared as positiveInteger in the schema but held as text, so no numeric conversion happens
    ''' and the caller must supply digits the schema accepts.
    ''' </summary>
    Private anoAutomovilField As String

    Private numPolizaField As String

    Private numAutorizacionField As String

    ''' <summary>
    ''' Mapped with schema type integer yet stored as a string, so a value such as "1" travels as
    ''' text and nothing here turns it into a number.
    ''' </summary>
    Private tipoComprobanteField As String

    ''' <summary>
    ''' Collects header attributes that match none of the properties above, so they are kept when a
    ''' document is read and written again.
    ''' </summary>
    Private anyAttrField() As System.Xml.XmlAttribute

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Cuerpo")> _
    Public Property Cuerpo() As NotaCreditoInterfacturaEncabezadoCuerpo()
        Get
            Return Me.cuerpoField
        End Get
        Set(ByVal value As NotaCreditoInterfacturaEncabezadoCuerpo())
            ' Holds the caller's array reference; assigning a new array replaces all line items at
            ' once.
            Me.cuerpoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Impuesto")> _
    Public Property Impuesto() As NotaCreditoInterfacturaEncabezadoImpuesto()
        Get
            Return Me.impuestoField
        End Get
        Set(ByVal value As NotaCreditoInterfacturaEncabezadoImpuesto())
            ' Same reference semantics as Cuerpo: the assigned array itself becomes the list of
            ' Impuesto elements.
            Me.impuestoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property formaDePago() As String
        Get
            Return Me.formaDePagoField
        End Get
        Set(ByVal value As String)
            ' The stored text is written unchanged; an empty string still produces the attribute
            ' with no value.
            Me.formaDePagoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property SubTotal() As Decimal
        Get
            Return Me.subTotalField
        End Get
        Set(ByVal value As Decimal)
            ' Plain storage with no rounding, so any scale the decimal carries goes to the XML as
            ' is.
            Me.subTotalField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property IVAPCT() As Decimal
        Get
            Return Me.iVAPCTField
        End Get
        Set(ByVal value As Decimal)
            ' No range check, so a percentage outside the schema's limits is only caught by
            ' whatever validates the XML later.
            Me.iVAPCTField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Iva() As Decimal
        Get
            Return Me.ivaField
        End Get
        Set(ByVal value As Decimal)
            ' Nothing ties this back to IVAPCT or SubTotal when it is set.
            Me.ivaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ISRPCT() As Decimal
        Get
            Return Me.iSRPCTField
        End Get
        Set(ByVal value As Decimal)
            ' Setting this value does not switch on ISRPCTSpecified; both must be set for the
            ' attribute to appear.
            Me.iSRPCTField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ISRPCTSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML; XmlSerializer still consults it
            ' because its name is the ISRPCT property name plus Specified.
            Return Me.iSRPCTFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' On read XmlSerializer calls this with True when the attribute is present, so after
            ' deserialization the flag tells whether the value came from the document.
            Me.iSRPCTFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ISR() As Decimal
        Get
            Return Me.iSRField
        End Get
        Set(ByVal value As Decimal)
            ' Assigning the amount leaves ISRSpecified unchanged, so a caller who forgets the flag
            ' gets a document without ISR.
            Me.iSRField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ISRSpecified() As Boolean
        Get
            Return Me.iSRFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting this to False later suppresses the attribute on the next write even if ISR
            ' still holds a nonzero value.
            Me.iSRFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property IvaRetPCT() As Decimal
        Get
            Return Me.ivaRetPCTField
        End Get
        Set(ByVal value As Decimal)
            ' Independent of IvaRet; one can be written while the other is omitted, depending on
            ' each flag.
            Me.ivaRetPCTField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property IvaRetPCTSpecified() As Boolean
        Get
            Return Me.ivaRetPCTFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Must be True for IvaRetPCT to be emitted.
            Me.ivaRetPCTFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property IvaRet() As Decimal
        Get
            Return Me.ivaRetField
        End Get
        Set(ByVal value As Decimal)
            ' As with ISR, the value alone never causes the attribute to be written.
            Me.ivaRetField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property IvaRetSpecified() As Boolean
        Get
            Return Me.ivaRetFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' On read this becomes True only when the IvaRet attribute was present in the
            ' document.
            Me.ivaRetFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Total() As Decimal
        Get
            Return Me.totalField
        End Get
        Set(ByVal value As Decimal)
            ' Whatever is assigned is written, even if it disagrees with the other amounts.
            Me.totalField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Moneda() As NotaCreditoInterfacturaEncabezadoMoneda
        Get
            Return Me.monedaField
        End Get
        Set(ByVal value As NotaCreditoInterfacturaEncabezadoMoneda)
            ' Assigned value goes out as the enum's XML name for that member.
            Me.monedaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property CondicionPago() As String
        Get
            Return Me.condicionPagoField
        End Get
        Set(ByVal value As String)
            Me.condicionPagoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property FolioReferencia() As String
        Get
            Return Me.folioReferenciaField
        End Get
        Set(ByVal value As String)
            Me.folioReferenciaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Observaciones() As String
        Get
            Return Me.observacionesField
        End Get
        Set(ByVal value As String)
            ' Free text is escaped by the XML writer, so quotes or angle brackets in observations
            ' do not break the attribute.
            Me.observacionesField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Descuento() As Decimal
        Get
            Return Me.descuentoField
        End Get
        Set(ByVal value As Decimal)
            ' Assigning a discount does not switch DescuentoSpecified on.
            Me.descuentoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property DescuentoSpecified() As Boolean
        Get
            Return Me.descuentoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Controls whether Descuento appears; on read it is True only when the attribute was
            ' present.
            Me.descuentoFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Deducible() As Decimal
        Get
            Return Me.deducibleField
        End Get
        Set(ByVal value As Decimal)
            ' Always part of the output, defaulting to 0 when never assigned.
            Me.deducibleField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ProcesoId() As NotaCreditoInterfacturaEncabezadoProcesoId
        Get
            Return Me.procesoIdField
        End Get
        Set(ByVal value As NotaCreditoInterfacturaEncabezadoProcesoId)
            ' Written on every serialization, because this enum has no Specified companion.
            Me.procesoIdField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property FolioPrefactura() As String
        Get
            Return Me.folioPrefacturaField
        End Get
        Set(ByVal value As String)
            Me.folioPrefacturaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property FechaPrefactura() As String
        Get
            Return Me.fechaPrefacturaField
        End Get
        Set(ByVal value As String)
            ' Accepted as any text; no date validation happens here.
            Me.fechaPrefacturaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ImporteNeto() As Decimal
        Get
            Return Me.importeNetoField
        End Get
        Set(ByVal value As Decimal)
            Me.importeNetoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ImporteBruto() As Decimal
        Get
            Return Me.importeBrutoField
        End Get
        Set(ByVal value As Decimal)
            ' Stored as given; nothing relates it to ImporteNeto.
            Me.importeBrutoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property importeConLetra() As String
        Get
            Return Me.importeConLetraField
        End Get
        Set(ByVal value As String)
            Me.importeConLetraField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property TipoFacturacion() As NotaCreditoInterfacturaEncabezadoTipoFacturacion
        Get
            Return Me.tipoFacturacionField
        End Get
        Set(ByVal value As NotaCreditoInterfacturaEncabezadoTipoFacturacion)
            ' The value is written only when TipoFacturacionSpecified is also True.
            Me.tipoFacturacionField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property TipoFacturacionSpecified() As Boolean
        Get
            Return Me.tipoFacturacionFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' On read, True means the document carried a TipoFacturacion attribute; False leaves
            ' the enum at its zero value.
            Me.tipoFacturacionFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Siniestro() As String
        Get
            Return Me.siniestroField
        End Get
        Set(ByVal value As String)
            Me.siniestroField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Riesgo() As String
        Get
            Return Me.riesgoField
        End Get
        Set(ByVal value As String)
            Me.riesgoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Lesionado() As String
        Get
            Return Me.lesionadoField
        End Get
        Set(ByVal value As String)
            Me.lesionadoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ModeloAutomovil() As String
        Get
            Return Me.modeloAutomovilField
        End Get
        Set(ByVal value As String)
            Me.modeloAutomovilField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property PlacasAutomovil() As String
        Get
            Return Me.placasAutomovilField
        End Get
        Set(ByVal value As String)
            Me.placasAutomovilField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Marca() As String
        Get
            Return Me.marcaField
        End Get
        Set(ByVal value As String)
            Me.marcaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Tipo() As String
        Get
            Return Me.tipoField
        End Get
        Set(ByVal value As String)
            Me.tipoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")> _
    Public Property AnoAutomovil() As String
        Get
            Return Me.anoAutomovilField
        End Get
        Set(ByVal value As String)
            ' Any string is accepted here even though the schema type is positiveInteger.
            Me.anoAutomovilField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property NumPoliza() As String
        Get
            Return Me.numPolizaField
        End Get
        Set(ByVal value As String)
            Me.numPolizaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property NumAutorizacion() As String
        Get
            Return Me.numAutorizacionField
        End Get
        Set(ByVal value As String)
            Me.numAutorizacionField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
    Public Property TipoComprobante() As String
        Get
            Return Me.tipoComprobanteField
        End Get
        Set(ByVal value As String)
            ' Held as text under schema type integer; no parsing happens on assignment.
            Me.tipoComprobanteField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAnyAttributeAttribute()> _
    Public Property AnyAttr() As System.Xml.XmlAttribute()
        Get
            Return Me.anyAttrField
        End Get
        Set(ByVal value As System.Xml.XmlAttribute())
            ' Replacing this array discards any unknown header attributes captured on a previous
            ' read.
            Me.anyAttrField = value
        End Set
    End Property
End Class

'''<remarks/>
<Serializable(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="https://www.interfactura.com/Schemas/Documentos")> _
Partial Public Class NotaCreditoInterfacturaEncabezadoCuerpo

    ''' <summary>
    ''' Line number held as text under schema type positiveInteger, so ordering or uniqueness across
    ''' Cuerpo entries is not checked here.
    ''' </summary>
    Private renglonField As String

    ''' <summary>
    ''' Quantity under schema type integer but stored as a string, so fractional quantities fall
    ''' outside that schema type and are not converted here.
    ''' </summary>
    Private cantidadField As String

    Private conceptoField As String

    ''' <summary>
    ''' Unit price is stored independently of Importe; nothing multiplies it by Cantidad.
    ''' </summary>
    Private pUnitarioField As Decimal

    ''' <summary>
    ''' Line amount set by the caller; for Cantidad "3" and PUnitario 250.00 the caller must assign
    ''' 750.00 itself, and nothing sums these into SubTotal.
    ''' </summary>
    Private importeField As Decimal

    ''' <summary>
    ''' Keeps unknown attributes of a single Cuerpo element across a read-then-write round trip.
    ''' </summary>
    Private anyAttrField() As System.Xml.XmlAttribute

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")> _
    Public Property Renglon() As String
        Get
            Return Me.renglonField
        End Get
        Set(ByVal value As String)
            ' Text goes straight into the attribute with no numeric check.
            Me.renglonField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
    Public Property Cantidad() As String
        Get
            Return Me.cantidadField
        End Get
        Set(ByVal value As String)
            Me.cantidadField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Concepto() As String
        Get
            Return Me.conceptoField
        End Get
        Set(ByVal value As String)
            Me.conceptoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property PUnitario() As Decimal
        Get
            Return Me.pUnitarioField
        End Get
        Set(ByVal value As Decimal)
            ' No rounding is applied to the unit price before it is written.
            Me.pUnitarioField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Importe() As Decimal
        Get
            Return Me.importeField
        End Get
        Set(ByVal value As Decimal)
            ' Always written, since no Specified companion exists for it.
            Me.importeField = value
        End Set
    End Property

    '''<remarks/>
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

'''<remarks/>
<Serializable(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="https://www.interfactura.com/Schemas/Documentos")> _
Partial Public Class NotaCreditoInterfacturaEncabezadoImpuesto

    ''' <summary>
    ''' Enum attribute with no companion flag, so every Impuesto element writes it, using the enum's
    ''' zero value when unset.
    ''' </summary>
    Private codigoMultipleField As NotaCreditoInterfacturaEncabezadoImpuestoCodigoMultiple

    ''' <summary>
    ''' Also always written, so an unassigned entry still carries the zero member of this enum.
    ''' </summary>
    Private impLocTrasladadoField As NotaCreditoInterfacturaEncabezadoImpuestoImpLocTrasladado

    ''' <summary>
    ''' Rate stored independently of Importe; the tax amount is not derived from it here.
    ''' </summary>
    Private tasadeTrasladoField As Decimal

    ''' <summary>
    ''' Tax amount set by the caller; nothing adds these entries into the header totals.
    ''' </summary>
    Private importeField As Decimal

    ''' <summary>
    ''' Unknown attributes of each Impuesto element are kept here.
    ''' </summary>
    Private anyAttrField() As System.Xml.XmlAttribute

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property CodigoMultiple() As NotaCreditoInterfacturaEncabezadoImpuestoCodigoMultiple
        Get
            Return Me.codigoMultipleField
        End Get
        Set(ByVal value As NotaCreditoInterfacturaEncabezadoImpuestoCodigoMultiple)
            Me.codigoMultipleField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ImpLocTrasladado() As NotaCreditoInterfacturaEncabezadoImpuestoImpLocTrasladado
        Get
            Return Me.impLocTrasladadoField
        End Get
        Set(ByVal value As NotaCreditoInterfacturaEncabezadoImpuestoImpLocTrasladado)
            Me.impLocTrasladadoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property TasadeTraslado() As Decimal
        Get
            Return Me.tasadeTrasladoField
        End Get
        Set(ByVal value As Decimal)
            Me.tasadeTrasladoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Importe() As Decimal
        Get
            Return Me.importeField
        End Get
        Set(ByVal value As Decimal)
            Me.importeField = value
        End Set
    End Property

    '''<remarks/>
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

'''<remarks/>
<Serializable(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="https://www.interfactura.com/Schemas/Documentos"), System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.interfactura.com/Schemas/Documentos", IsNullable:=False)> _
Partial Public Class ReciboHonorariosInterfactura

    ''' <summary>
    ''' Fee-receipt root with the same shape as the credit note but its own nested types, so objects
    ''' of one document cannot be placed in the other.
    ''' </summary>
    Private emisorField As ReciboHonorariosInterfacturaEmisor

    Private receptorField As ReciboHonorariosInterfacturaReceptor

    ''' <summary>
    ''' Holds the receipt's amounts, line items and taxes; Nothing omits the Encabezado element.
    ''' </summary>
    Private encabezadoField As ReciboHonorariosInterfacturaEncabezado

    ''' <summary>
    ''' Always written as an attribute, since it has no Specified companion; the same enum type is
    ''' shared with the credit note root.
    ''' </summary>
    Private tipoDocumentoField As t_TipoDocumento

    ''' <summary>
    ''' Unknown root attributes of the receipt are captured here on read and written back on write.
    ''' </summary>
    Private anyAttrField() As System.Xml.XmlAttribute

    '''<remarks/>
    Public Property Emisor() As ReciboHonorariosInterfacturaEmisor
        Get
            Return Me.emisorField
        End Get
        Set(ByVal value As ReciboHonorariosInterfacturaEmisor)
            Me.emisorField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Receptor() As ReciboHonorariosInterfacturaReceptor
        Get
            Return Me.receptorField
        End Get
        Set(ByVal value As ReciboHonorariosInterfacturaReceptor)
            Me.receptorField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Encabezado() As ReciboHonorariosInterfacturaEncabezado
        Get
            Return Me.encabezadoField
        End Get
        Set(ByVal value As ReciboHonorariosInterfacturaEncabezado)
            Me.encabezadoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property TipoDocumento() As t_TipoDocumento
        Get
            Return Me.tipoDocumentoField
        End Get
        Set(ByVal value As t_TipoDocumento)
            ' The stored enum value is written as its XML name on every serialization.
            Me.tipoDocumentoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAnyAttributeAttribute()> _
    Public Property AnyAttr() As System.Xml.XmlAttribute()
        Get
            Return Me.anyAttrField
        End Get
        Set(ByVal value As System.Xml.XmlAttribute())
            ' Holds the caller's array reference; later edits to it appear in the next write.
            Me.anyAttrField = value
        End Set
    End Property
End Class

'''<remarks/>
<Serializable(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="https://www.interfactura.com/Schemas/Documentos")> _
Partial Public Class ReciboHonorariosInterfacturaEmisor

    ''' <summary>
    ''' Issuer RI for the receipt; Nothing skips the attribute while an empty string writes it
    ''' blank.
    ''' </summary>
    Private riField As String

    ''' <summary>
    ''' Keeps unknown issuer attributes for the receipt.
    ''' </summary>
    Private anyAttrField() As System.Xml.XmlAttribute

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property RI() As String
        Get
            Return Me.riField
        End Get
        Set(ByVal value As String)
            Me.riField = value
        End Set
    End Property

    '''<remarks/>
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

'''<remarks/>
<Serializable(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="https://www.interfactura.com/Schemas/Documentos")> _
Partial Public Class ReciboHonorariosInterfacturaReceptor

    ''' <summary>
    ''' Receiver RI for the receipt, written and omitted under the same rules as the issuer's.
    ''' </summary>
    Private riField As String

    ''' <summary>
    ''' Keeps unknown receiver attributes for the receipt.
    ''' </summary>
    Private anyAttrField() As System.Xml.XmlAttribute

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property RI() As String
        Get
            Return Me.riField
        End Get
        Set(ByVal value As String)
            Me.riField = value
        End Set
    End Property

    '''<remarks/>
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

'''<remarks/>
<Serializable(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="https://www.interfactura.com/Schemas/Documentos")> _
Partial Public Class ReciboHonorariosInterfacturaEncabezado

    ''' <summary>
    ''' Each entry becomes a Cuerpo element directly under the receipt header, with no wrapper;
    ''' Nothing writes none.
    ''' </summary>
    Private cuerpoField() As ReciboHonorariosInterfacturaEncabezadoCuerpo

    ''' <summary>
    ''' Impuesto entries are written after all Cuerpo elements, following declaration order.
    ''' </summary>
    Private impuestoField() As ReciboHonorariosInterfacturaEncabezadoImpuesto

    ''' <summary>
    ''' Lowercase property name, so the attribute is formaDePago exactly as spelled here.
    ''' </summary>
    Private formaDePagoField As String

    ''' <summary>
    ''' Always written, defaulting to 0; not derived from the line items.
    ''' </summary>
    Private subTotalField As Decimal

    Private iVAPCTField As Decimal

    Private ivaField As Decimal

    Private iSRPCTField As Decimal

    ''' <summary>
    ''' Companion flag for ISRPCT; the percentage is written only while this is True.
    ''' </summary>
    Private iSRPCTFieldSpecified As Boolean

    Private iSRField As Decimal

    ''' <summary>
    ''' ISR is omitted from the receipt unless this flag is True, whatever ISR holds.
    ''' </summary>
    Private iSRFieldSpecified As Boolean

    Private ivaRetPCTField As Decimal

    ''' <summary>
    ''' Gates IvaRetPCT the same way as the other Specified flags.
    ''' </summary>
    Private ivaRetPCTFieldSpecified As Boolean

    Private ivaRetField As Decimal

    ''' <summary>
    ''' Gates IvaRet; on read it is True only if the attribute was present.
    ''' </summary>
    Private ivaRetFieldSpecified As Boolean

    ''' <summary>
    ''' Always written and not checked against the other amounts.
    ''' </summary>
    Private totalField As Decimal

    Private monedaField As ReciboHonorariosInterfacturaEncabezadoMoneda

    Private condicionPagoField As String

    Private folioReferenciaField As String

    Private observacionesField As String

    Private descuentoField As Decimal

    ''' <summary>
    ''' Descuento appears only when this is True.
    ''' </summary>
    Private descuentoFieldSpecified As Boolean

    ''' <summary>
    ''' Always written, with no companion flag.
    ''' </summary>
    Private deducibleField As Decimal

    Private procesoIdField As ReciboHonorariosInterfacturaEncabezadoProcesoId

    Private folioPrefacturaField As String

    Private fechaPrefacturaField As String

    Private importeNetoField As Decimal

    Private importeBrutoField As Decimal

    ''' <summary>
    ''' Lowercase property name, so the attribute is importeConLetra as spelled.
    ''' </summary>
    Private importeConLetraField As String

    Private tipoFacturacionField As ReciboHonorariosInterfacturaEncabezadoTipoFacturacion

    ''' <summary>
    ''' TipoFacturacion is written only while this flag is True.
    ''' </summary>
    Private tipoFacturacionFieldSpecified As Boolean

    Private siniestroField As String

    Private riesgoField As String

    Private lesionadoField As String

    Private modeloAutomovilField As String

    Private placasAutomovilField As String

    Private marcaField As String

    Private tipoField As String

    ''' <summary>
    ''' Text under schema type positiveInteger; nothing here converts or checks it.
    ''' </summary>
    Private anoAutomovilField As String

    Private numPolizaField As String

    Private numAutorizacionField As String

    ''' <summary>
    ''' Text under schema type integer, carried without numeric conversion.
    ''' </summary>
    Private tipoComprobanteField As String

    ''' <summary>
    ''' Unknown receipt header attributes are kept here between read and write.
    ''' </summary>
    Private anyAttrField() As System.Xml.XmlAttribute

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Cuerpo")> _
    Public Property Cuerpo() As ReciboHonorariosInterfacturaEncabezadoCuerpo()
        Get
            Return Me.cuerpoField
        End Get
        Set(ByVal value As ReciboHonorariosInterfacturaEncabezadoCuerpo())
            ' Assigning a new array replaces every line item of the receipt at once.
            Me.cuerpoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Impuesto")> _
    Public Property Impuesto() As ReciboHonorariosInterfacturaEncabezadoImpuesto()
        Get
            Return Me.impuestoField
        End Get
        Set(ByVal value As ReciboHonorariosInterfacturaEncabezadoImpuesto())
            Me.impuestoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property formaDePago() As String
        Get
            Return Me.formaDePagoField
        End Get
        Set(ByVal value As String)
            Me.formaDePagoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property SubTotal() As Decimal
        Get
            Return Me.subTotalField
        End Get
        Set(ByVal value As Decimal)
            Me.subTotalField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property IVAPCT() As Decimal
        Get
            Return Me.iVAPCTField
        End Get
        Set(ByVal value As Decimal)
            Me.iVAPCTField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Iva() As Decimal
        Get
            Return Me.ivaField
        End Get
        Set(ByVal value As Decimal)
            Me.ivaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ISRPCT() As Decimal
        Get
            Return Me.iSRPCTField
        End Get
        Set(ByVal value As Decimal)
            Me.iSRPCTField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ISRPCTSpecified() As Boolean
        Get
            Return Me.iSRPCTFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlSerializer sets this to True on read when ISRPCT is present.
            Me.iSRPCTFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ISR() As Decimal
        Get
            Return Me.iSRField
        End Get
        Set(ByVal value As Decimal)
            ' Setting ISR does not turn on ISRSpecified; both are needed for output.
            Me.iSRField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ISRSpecified() As Boolean
        Get
            Return Me.iSRFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.iSRFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property IvaRetPCT() As Decimal
        Get
            Return Me.ivaRetPCTField
        End Get
        Set(ByVal value As Decimal)
            Me.ivaRetPCTField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property IvaRetPCTSpecified() As Boolean
        Get
            Return Me.ivaRetPCTFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.ivaRetPCTFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property IvaRet() As Decimal
        Get
            Return Me.ivaRetField
        End Get
        Set(ByVal value As Decimal)
            ' The amount alone never produces the attribute; IvaRetSpecified must be True too.
            Me.ivaRetField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property IvaRetSpecified() As Boolean
        Get
            Return Me.ivaRetFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.ivaRetFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Total() As Decimal
        Get
            Return Me.totalField
        End Get
        Set(ByVal value As Decimal)
            Me.totalField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Moneda() As ReciboHonorariosInterfacturaEncabezadoMoneda
        Get
            Return Me.monedaField
        End Get
        Set(ByVal value As ReciboHonorariosInterfacturaEncabezadoMoneda)
            Me.monedaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property CondicionPago() As String
        Get
            Return Me.condicionPagoField
        End Get
        Set(ByVal value As String)
            Me.condicionPagoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property FolioReferencia() As String
        Get
            Return Me.folioReferenciaField
        End Get
        Set(ByVal value As String)
            Me.folioReferenciaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Observaciones() As String
        Get
            Return Me.observacionesField
        End Get
        Set(ByVal value As String)
            Me.observacionesField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Descuento() As Decimal
        Get
            Return Me.descuentoField
        End Get
        Set(ByVal value As Decimal)
            ' Assigning a discount leaves DescuentoSpecified unchanged.
            Me.descuentoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property DescuentoSpecified() As Boolean
        Get
            Return Me.descuentoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.descuentoFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Deducible() As Decimal
        Get
            Return Me.deducibleField
        End Get
        Set(ByVal value As Decimal)
            Me.deducibleField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ProcesoId() As ReciboHonorariosInterfacturaEncabezadoProcesoId
        Get
            Return Me.procesoIdField
        End Get
        Set(ByVal value As ReciboHonorariosInterfacturaEncabezadoProcesoId)
            Me.procesoIdField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property FolioPrefactura() As String
        Get
            Return Me.folioPrefacturaField
        End Get
        Set(ByVal value As String)
            Me.folioPrefacturaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property FechaPrefactura() As String
        Get
            Return Me.fechaPrefacturaField
        End Get
        Set(ByVal value As String)
            Me.fechaPrefacturaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ImporteNeto() As Decimal
        Get
            Return Me.importeNetoField
        End Get
        Set(ByVal value As Decimal)
            Me.importeNetoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ImporteBruto() As Decimal
        Get
            Return Me.importeBrutoField
        End Get
        Set(ByVal value As Decimal)
            Me.importeBrutoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property importeConLetra() As String
        Get
            Return Me.importeConLetraField
        End Get
        Set(ByVal value As String)
            Me.importeConLetraField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property TipoFacturacion() As ReciboHonorariosInterfacturaEncabezadoTipoFacturacion
        Get
            Return Me.tipoFacturacionField
        End Get
        Set(ByVal value As ReciboHonorariosInterfacturaEncabezadoTipoFacturacion)
            ' Stored value is ignored on write unless TipoFacturacionSpecified is True.
            Me.tipoFacturacionField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property TipoFacturacionSpecified() As Boolean
        Get
            Return Me.tipoFacturacionFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.tipoFacturacionFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Siniestro() As String
        Get
            Return Me.siniestroField
        End Get
        Set(ByVal value As String)
            Me.siniestroField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Riesgo() As String
        Get
            Return Me.riesgoField
        End Get
        Set(ByVal value As String)
            Me.riesgoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Lesionado() As String
        Get
            Return Me.lesionadoField
        End Get
        Set(ByVal value As String)
            Me.lesionadoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ModeloAutomovil() As String
        Get
            Return Me.modeloAutomovilField
        End Get
        Set(ByVal value As String)
            Me.modeloAutomovilField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property PlacasAutomovil() As String
        Get
            Return Me.placasAutomovilField
        End Get
        Set(ByVal value As String)
            Me.placasAutomovilField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Marca() As String
        Get
            Return Me.marcaField
        End Get
        Set(ByVal value As String)
            Me.marcaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Tipo() As String
        Get
            Return Me.tipoField
        End Get
        Set(ByVal value As String)
            Me.tipoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")> _
    Public Property AnoAutomovil() As String
        Get
            Return Me.anoAutomovilField
        End Get
        Set(ByVal value As String)
            ' Any string is accepted here despite the positiveInteger schema type.
            Me.anoAutomovilField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property NumPoliza() As String
        Get
            Return Me.numPolizaField
        End Get
        Set(ByVal value As String)
            Me.numPolizaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property NumAutorizacion() As String
        Get
            Return Me.numAutorizacionField
        End Get
        Set(ByVal value As String)
            Me.numAutorizacionField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
    Public Property TipoComprobante() As String
        Get
            Return Me.tipoComprobanteField
        End Get
        Set(ByVal value As String)
            ' No parsing occurs, so non-numeric text would still be written.
            Me.tipoComprobanteField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAnyAttributeAttribute()> _
    Public Property AnyAttr() As System.Xml.XmlAttribute()
        Get
            Return Me.anyAttrField
        End Get
        Set(ByVal value As System.Xml.XmlAttribute())
            ' Replacing this array drops unknown header attributes captured on an earlier read.
            Me.anyAttrField = value
        End Set
    End Property
End Class
