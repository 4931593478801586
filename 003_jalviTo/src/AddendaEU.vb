' Holds the EU addenda as objects that XmlSerializer writes to and reads from XML in the addenda's
' own namespace. AddendaEU is the root element and owns one instance each of TipoFactura,
' TipoTransaccion, Moneda and ImpuestosR, plus an array of Secuencia entries. Nothing is computed
' between these parts; each class only stores what the caller assigns. Optional numbers follow the
' serializer's Specified pattern: a value is written only when its paired Boolean is True, and
' reading XML sets that flag when the value is present. A caller builds the tree, sets each value
' together with its flag, and then serializes the root.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://factura.selrovan.com/addenda/eu"),  _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="http://factura.selrovan.com/addenda/eu", IsNullable:=false)>  _
Partial Public Class AddendaEU

	Private tipoFacturaField As AddendaEUTipoFactura

	Private tipoTransaccionField As AddendaEUTipoTransaccion

	Private ordenesCompraField() As AddendaEUSecuencia

	Private monedaField As AddendaEUMoneda

	Private impuestosRField As AddendaEUImpuestosR

	Public Sub New()
		MyBase.New
    End Sub

    ''' <summary>
    ''' Written as the xsi:schemaLocation attribute on the root. The getter always returns the same
    ''' fixed namespace and schema-file pair, and the setter discards its value, so a deserialized
    ''' document cannot change it. The empty setter is still needed because XmlSerializer only
    ''' handles read-write properties.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute("schemaLocation", [Namespace]:="http://www.w3.org/2001/XMLSchema-instance")>
    Public Property SchemaLocation() As String
        Get
            Return "http://factura.selrovan.com/addenda/eu http://factura.selrovan.com/addenda/eu/EU_Addenda.xsd"
        End Get
        Set(ByVal value As String)

        End Set
    End Property


    Public Property TipoFactura() As AddendaEUTipoFactura
		Get
			Return Me.tipoFacturaField
		End Get
		Set
			Me.tipoFacturaField = value
		End Set
	End Property

	Public Property TipoTransaccion() As AddendaEUTipoTransaccion
		Get
			Return Me.tipoTransaccionField
		End Get
		Set
			Me.tipoTransaccionField = value
		End Set
	End Property

	''' <summary>
	''' Serialized as an OrdenesCompra wrapper with one Secuencia child per entry. Because the array
	''' is marked nullable, leaving it as Nothing still writes the wrapper, with xsi:nil set,
	''' instead of dropping it.
	''' </summary>
	<System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
	 System.Xml.Serialization.XmlArrayItemAttribute("Secuencia", IsNullable:=false)>  _
	Public Property OrdenesCompra() As AddendaEUSecuencia()
		Get
			Return Me.ordenesCompraField
		End Get
		Set
			Me.ordenesCompraField = value
		End Set
	End Property

	''' <summary>
	''' Nullable element, so a Moneda left as Nothing is still written as an empty element with
	''' xsi:nil. ImpuestosR below has no such mark and is simply omitted when Nothing.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
	Public Property Moneda() As AddendaEUMoneda
		Get
			Return Me.monedaField
		End Get
		Set
			Me.monedaField = value
		End Set
	End Property

	Public Property ImpuestosR() As AddendaEUImpuestosR
		Get
			Return Me.impuestosRField
		End Get
		Set
			Me.impuestosRField = value
		End Set
	End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://factura.selrovan.com/addenda/eu")>  _
Partial Public Class AddendaEUTipoFactura

	Private idFacturaField As AddendaEUTipoFacturaIdFactura

	Private versionField As String

	Private fechaMensajeField As Date

	''' <summary>
	''' Version starts as 1.0, so a new object serializes that value without the caller setting it.
	''' XmlSerializer runs this constructor before reading, so a document without a Version element
	''' also ends up with 1.0.
	''' </summary>
	Public Sub New()
		MyBase.New
		Me.versionField = "1.0"
	End Sub

	Public Property IdFactura() As AddendaEUTipoFacturaIdFactura
		Get
			Return Me.idFacturaField
		End Get
		Set
			Me.idFacturaField = value
		End Set
	End Property

	Public Property Version() As String
		Get
			Return Me.versionField
		End Get
		Set
			Me.versionField = value
		End Set
	End Property

	''' <summary>
	''' Typed as xsd date, so only the calendar day is written and any time of day is dropped. As a
	''' value type with no Specified flag it is always emitted, as 0001-01-01 if never assigned.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
	Public Property FechaMensaje() As Date
		Get
			Return Me.fechaMensajeField
		End Get
		Set
			Me.fechaMensajeField = value
		End Set
	End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://factura.selrovan.com/addenda/eu")>  _
Partial Public Class AddendaEUTipoTransaccion

	Private idTransaccionField As AddendaEUTipoTransaccionIdTransaccion

	Private transaccionField As String

	Public Sub New()
		MyBase.New
	End Sub

	Public Property IdTransaccion() As AddendaEUTipoTransaccionIdTransaccion
		Get
			Return Me.idTransaccionField
		End Get
		Set
			Me.idTransaccionField = value
		End Set
	End Property

	Public Property Transaccion() As String
		Get
			Return Me.transaccionField
		End Get
		Set
			Me.transaccionField = value
		End Set
	End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://factura.selrovan.com/addenda/eu")>  _
Partial Public Class AddendaEUSecuencia

	Private idPedidoField As String

	Private entradaAlmacenField() As String

	Private consecField As Integer

	Private consecFieldSpecified As Boolean

	Public Sub New()
		MyBase.New
	End Sub

	Public Property IdPedido() As String
		Get
			Return Me.idPedidoField
		End Get
		Set
			Me.idPedidoField = value
		End Set
	End Property

	''' <summary>
	''' There is no XmlArray attribute, so the wrapper takes the property name EntradaAlmacen and
	''' each string becomes an Albaran child. An empty array writes an empty wrapper, while Nothing
	''' leaves the wrapper out.
	''' </summary>
	<System.Xml.Serialization.XmlArrayItemAttribute("Albaran", IsNullable:=false)>  _
	Public Property EntradaAlmacen() As String()
		Get
			Return Me.entradaAlmacenField
		End Get
		Set
			Me.entradaAlmacenField = value
		End Set
	End Property

	''' <summary>
	''' Written as an attribute of Secuencia, but only when consecSpecified is True. Setting consec
	''' alone leaves the attribute out, even for a nonzero value.
	''' </summary>
	<System.Xml.Serialization.XmlAttributeAttribute()>  _
	Public Property consec() As Integer
		Get
			Return Me.consecField
		End Get
		Set
			Me.consecField = value
		End Set
	End Property

	''' <summary>
	''' Not serialized itself. XmlSerializer reads it to decide whether to emit consec, and sets it
	''' to True when a document carries the attribute.
	''' </summary>
	<System.Xml.Serialization.XmlIgnoreAttribute()>  _
	Public Property consecSpecified() As Boolean
		Get
			Return Me.consecFieldSpecified
		End Get
		Set
			Me.consecFieldSpecified = value
		End Set
	End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://factura.selrovan.com/addenda/eu")>  _
Partial Public Class AddendaEUMoneda

	Private monedaCveField As AddendaEUMonedaMonedaCve

	Private tipoCambioField As Decimal

	Private tipoCambioFieldSpecified As Boolean

	Private subtotalMField As Decimal

	Private subtotalMFieldSpecified As Boolean

	Private totalMField As Decimal

	Private totalMFieldSpecified As Boolean

	Private impuestoMField As Decimal

	Private impuestoMFieldSpecified As Boolean

	Public Sub New()
		MyBase.New
	End Sub

	Public Property MonedaCve() As AddendaEUMonedaMonedaCve
		Get
			Return Me.monedaCveField
		End Get
		Set
			Me.monedaCveField = value
		End Set
	End Property

	''' <summary>
	''' Each Decimal in this class has a Specified partner that gates it. For example, TotalM = 116
	''' with TotalMSpecified still False produces no TotalM element, so both must be set.
	''' </summary>
	Public Property TipoCambio() As Decimal
		Get
			Return Me.tipoCambioField
		End Get
		Set
			Me.tipoCambioField = value
		End Set
	End Property

	''' <summary>
	''' Like the other Specified flags here, it is ignored as data and used only to decide whether
	''' the matching value is written.
	''' </summary>
	<System.Xml.Serialization.XmlIgnoreAttribute()>  _
	Public Property TipoCambioSpecified() As Boolean
		Get
			Return Me.tipoCambioFieldSpecified
		End Get
		Set
			Me.tipoCambioFieldSpecified = value
		End Set
	End Property

	Public Property SubtotalM() As Decimal
		Get
			Return Me.subtotalMField
		End Get
		Set
			Me.subtotalMField = value
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()>  _
	Public Property SubtotalMSpecified() As Boolean
		Get
			Return Me.subtotalMFieldSpecified
		End Get
		Set
			Me.subtotalMFieldSpecified = value
		End Set
	End Property

	Public Property TotalM() As Decimal
		Get
			Return Me.totalMField
		End Get
		Set
			Me.totalMField = value
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()>  _
	Public Property TotalMSpecified() As Boolean
		Get
			Return Me.totalMFieldSpecified
		End Get
		Set
			Me.totalMFieldSpecified = value
		End Set
	End Property

	Public Property ImpuestoM() As Decimal
		Get
			Return Me.impuestoMField
		End Get
		Set
			Me.impuestoMField = value
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()>  _
	Public Property ImpuestoMSpecified() As Boolean
		Get
			Return Me.impuestoMFieldSpecified
		End Get
		Set
			Me.impuestoMFieldSpecified = value
		End Set
	End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://factura.selrovan.com/addenda/eu")>  _
Partial Public Class AddendaEUImpuestosR

	Private baseImpuestoField As Decimal

	Public Sub New()
		MyBase.New
	End Sub

	''' <summary>
	''' Unlike the Moneda amounts, BaseImpuesto has no Specified flag, so it is always written, as 0
	''' when never set.
	''' </summary>
	Public Property BaseImpuesto() As Decimal
		Get
			Return Me.baseImpuestoField
		End Get
		Set
			Me.baseImpuestoField = value
		End Set
	End Property
End Class
