' Maps an addenda with no XML namespace onto objects for XmlSerializer. AddendaPrideTo is the root
' and carries its scalar values as child elements, plus two position lists: Posiciones_PO of
' AddendaPrideToPosicion and Posiciones of AddendaPrideToPosicion1. Items in both lists appear as
' Posicion elements and hold their data as attributes. Several values typed xsd integer are kept
' as Strings, and optional numbers use the Specified pattern, so they reach the XML only when
' their paired flag is True. No value is computed or checked here; the caller fills the tree and
' serializes the root.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
Partial Public Class AddendaPrideToPosicion

	Private descripcionField As String

	Private num_PosicionPOField As Integer

	Private embarqueField As String

	Private tasa_Retencion_IVAField As Decimal

	Private tasa_Retencion_IVAFieldSpecified As Boolean

	Private tasa_Retencion_ISRField As Decimal

	Private tasa_Retencion_ISRFieldSpecified As Boolean

	<System.Xml.Serialization.XmlAttributeAttribute()>  _
	Public Property Descripcion() As String
		Get
			Return Me.descripcionField
		End Get
		Set
			Me.descripcionField = value
		End Set
	End Property

	''' <summary>
	''' Integer attribute with no Specified flag, so it is always written, as 0 when unset.
	''' </summary>
	<System.Xml.Serialization.XmlAttributeAttribute()>  _
	Public Property Num_PosicionPO() As Integer
		Get
			Return Me.num_PosicionPOField
		End Get
		Set
			Me.num_PosicionPOField = value
		End Set
	End Property

	''' <summary>
	''' Declared as xsd integer but held as a String, so the value is stored as text and is not
	''' limited to the Int32 range. Any conversion to or from numbers is up to the caller.
	''' </summary>
	<System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
	Public Property Embarque() As String
		Get
			Return Me.embarqueField
		End Get
		Set
			Me.embarqueField = value
		End Set
	End Property

	''' <summary>
	''' Optional attribute, written only when Tasa_Retencion_IVASpecified is True. For example,
	''' setting 0.5 without the flag gives a Posicion with no Tasa_Retencion_IVA attribute.
	''' </summary>
	<System.Xml.Serialization.XmlAttributeAttribute()>  _
	Public Property Tasa_Retencion_IVA() As Decimal
		Get
			Return Me.tasa_Retencion_IVAField
		End Get
		Set
			Me.tasa_Retencion_IVAField = value
		End Set
	End Property

	''' <summary>
	''' Ignored as data. It gates the IVA rate and is set to True when a document being read has the
	''' attribute.
	''' </summary>
	<System.Xml.Serialization.XmlIgnoreAttribute()>  _
	Public Property Tasa_Retencion_IVASpecified() As Boolean
		Get
			Return Me.tasa_Retencion_IVAFieldSpecified
		End Get
		Set
			Me.tasa_Retencion_IVAFieldSpecified = value
		End Set
	End Property

	''' <summary>
	''' Follows the same pattern as the IVA rate, gated by Tasa_Retencion_ISRSpecified.
	''' </summary>
	<System.Xml.Serialization.XmlAttributeAttribute()>  _
	Public Property Tasa_Retencion_ISR() As Decimal
		Get
			Return Me.tasa_Retencion_ISRField
		End Get
		Set
			Me.tasa_Retencion_ISRField = value
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()>  _
	Public Property Tasa_Retencion_ISRSpecified() As Boolean
		Get
			Return Me.tasa_Retencion_ISRFieldSpecified
		End Get
		Set
			Me.tasa_Retencion_ISRFieldSpecified = value
		End Set
	End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
Partial Public Class AddendaPrideToPosicion1

	''' <summary>
	''' Item type of the Posiciones list. It also serializes as Posicion, but it has no position
	''' number or shipment, so it cannot stand in for AddendaPrideToPosicion.
	''' </summary>
	Private descripcionField As String

	Private tasa_Retencion_IVAField As Decimal

	Private tasa_Retencion_IVAFieldSpecified As Boolean

	Private tasa_Retencion_ISRField As Decimal

	Private tasa_Retencion_ISRFieldSpecified As Boolean

	<System.Xml.Serialization.XmlAttributeAttribute()>  _
	Public Property Descripcion() As String
		Get
			Return Me.descripcionField
		End Get
		Set
			Me.descripcionField = value
		End Set
	End Property

	''' <summary>
	''' These rate attributes behave like those of AddendaPrideToPosicion. Each needs its own
	''' Specified flag set to True to be written, and a deserialized item sets the flag only for
	''' attributes that were present.
	''' </summary>
	<System.Xml.Serialization.XmlAttributeAttribute()>  _
	Public Property Tasa_Retencion_IVA() As Decimal
		Get
			Return Me.tasa_Retencion_IVAField
		End Get
		Set
			Me.tasa_Retencion_IVAField = value
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()>  _
	Public Property Tasa_Retencion_IVASpecified() As Boolean
		Get
			Return Me.tasa_Retencion_IVAFieldSpecified
		End Get
		Set
			Me.tasa_Retencion_IVAFieldSpecified = value
		End Set
	End Property

	<System.Xml.Serialization.XmlAttributeAttribute()>  _
	Public Property Tasa_Retencion_ISR() As Decimal
		Get
			Return Me.tasa_Retencion_ISRField
		End Get
		Set
			Me.tasa_Retencion_ISRField = value
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()>  _
	Public Property Tasa_Retencion_ISRSpecified() As Boolean
		Get
			Return Me.tasa_Retencion_ISRFieldSpecified
		End Get
		Set
			Me.tasa_Retencion_ISRFieldSpecified = value
		End Set
	End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false)>  _
Partial Public Class AddendaPrideTo

	Private poField As String

	Private pedidoField As String

	Private tipo_ProvField As String

	Private posiciones_POField() As AddendaPrideToPosicion

	Private codigo_CompaniaField As Integer

	Private codigo_CompaniaFieldSpecified As Boolean

	Private referencia_POField As String

	Private referencia_OtrosField As String

	Private centro_CostosField As String

	Private solicitanteField As String

	Private embarqueField As String

	Private pedimentoField As String

	Private posicionesField() As AddendaPrideToPosicion1

	Public Property PO() As String
		Get
			Return Me.poField
		End Get
		Set
			Me.poField = value
		End Set
	End Property

	''' <summary>
	''' Pedido, Referencia_PO, Embarque and Pedimento are all xsd integer elements kept as Strings.
	''' None is marked nullable, so a Nothing value omits the element entirely.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
	Public Property Pedido() As String
		Get
			Return Me.pedidoField
		End Get
		Set
			Me.pedidoField = value
		End Set
	End Property

	Public Property Tipo_Prov() As String
		Get
			Return Me.tipo_ProvField
		End Get
		Set
			Me.tipo_ProvField = value
		End Set
	End Property

	''' <summary>
	''' The wrapper element is Posiciones_PO, and each item is a Posicion. A Nothing array leaves
	''' the wrapper out, while an empty array writes it with no children.
	''' </summary>
	<System.Xml.Serialization.XmlArrayItemAttribute("Posicion", IsNullable:=false)>  _
	Public Property Posiciones_PO() As AddendaPrideToPosicion()
		Get
			Return Me.posiciones_POField
		End Get
		Set
			Me.posiciones_POField = value
		End Set
	End Property

	''' <summary>
	''' Written only when Codigo_CompaniaSpecified is True; otherwise the element is dropped even if
	''' the value is nonzero.
	''' </summary>
	Public Property Codigo_Compania() As Integer
		Get
			Return Me.codigo_CompaniaField
		End Get
		Set
			Me.codigo_CompaniaField = value
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()>  _
	Public Property Codigo_CompaniaSpecified() As Boolean
		Get
			Return Me.codigo_CompaniaFieldSpecified
		End Get
		Set
			Me.codigo_CompaniaFieldSpecified = value
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
	Public Property Referencia_PO() As String
		Get
			Return Me.referencia_POField
		End Get
		Set
			Me.referencia_POField = value
		End Set
	End Property

	Public Property Referencia_Otros() As String
		Get
			Return Me.referencia_OtrosField
		End Get
		Set
			Me.referencia_OtrosField = value
		End Set
	End Property

	Public Property Centro_Costos() As String
		Get
			Return Me.centro_CostosField
		End Get
		Set
			Me.centro_CostosField = value
		End Set
	End Property

	Public Property Solicitante() As String
		Get
			Return Me.solicitanteField
		End Get
		Set
			Me.solicitanteField = value
		End Set
	End Property

	''' <summary>
	''' This element-level Embarque is separate from the Embarque attribute on each
	''' AddendaPrideToPosicion, and nothing keeps the two in step.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
	Public Property Embarque() As String
		Get
			Return Me.embarqueField
		End Get
		Set
			Me.embarqueField = value
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
	Public Property Pedimento() As String
		Get
			Return Me.pedimentoField
		End Get
		Set
			Me.pedimentoField = value
		End Set
	End Property

	''' <summary>
	''' Second position list, under a Posiciones wrapper and built from AddendaPrideToPosicion1. It
	''' is independent of Posiciones_PO, so both can be filled at once.
	''' </summary>
	<System.Xml.Serialization.XmlArrayItemAttribute("Posicion", IsNullable:=false)>  _
	Public Property Posiciones() As AddendaPrideToPosicion1()
		Get
			Return Me.posicionesField
		End Get
		Set
			Me.posicionesField = value
		End Set
	End Property
End Class
