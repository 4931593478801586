' Maps a single XML root element in the tordatra namespace onto a plain object, so XmlSerializer
' can read and write it. Every value travels as an XML attribute of that element; the class has no
' child elements. Each public property passes straight through to its private backing field, with
' no validation, conversion or calculation. Apart from retencion and Brand, every value is a
' String, so numbers, percentages and dates are kept exactly as the text given. No state is shared
' beyond the fields, and properties may be set in any order before serializing.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

''' <summary>
''' AnonymousType:=true makes the type describe the element itself rather than a named schema type.
''' With IsNullable:=false, a Nothing root is not written with xsi:nil.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.tordatra.com"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.tordatra.com", IsNullable:=false)>  _
Public Class AddendaTORDATRA
    
    ''' <summary>
    ''' Holds the value of the retencion attribute; its type decides which attribute text is
    ''' accepted on reading.
    ''' </summary>
    Private retencionField As AddendaTORDATRARetencion
    
    Private brandField As AddendaTORDATRABrand
    
    ''' <summary>
    ''' String fields left as Nothing are omitted from the output by XmlSerializer rather than
    ''' written as empty attributes, so unset values simply disappear from the XML.
    ''' </summary>
    Private vendorField As String
    
    Private nombre_buquevessel_nameField As String
    
    Private viaje_numerovoyage_numberField As String
    
    ''' <summary>
    ''' Both dates are plain text, so the caller fixes their format; nothing here parses or checks
    ''' them.
    ''' </summary>
    Private fecha_zarpedeparture_dateField As String
    
    Private fecha_atraqueberthing_dateField As String
    
    Private orden_comprapo_numberField As String
    
    Private orden_trabajowork_order_ean_upcField As String
    
    Private po_line_numberField As String
    
    ''' <summary>
    ''' The backing field follows the property name, which drops the hyphen used in the XML
    ''' attribute name.
    ''' </summary>
    Private cantidad_unidadesunnitsField As String
    
    Private valor_unitariounit_valueField As String
    
    Private requisition_delivery_dateField As String
    
    Private container_numberField As String
    
    Private material_descriptionField As String
    
    Private material_numberField As String
    
    Private order_valueField As String
    
    ''' <summary>
    ''' The tax rate, tax amount and withholding amount are stored independently. iva_importe is
    ''' never derived from order_value and porcentaje_iva, so the caller must supply values that
    ''' agree.
    ''' </summary>
    Private porcentaje_ivaField As String
    
    Private iva_importeField As String
    
    Private importe_retencionField As String
    
    Private semana_facturarField As String
    
    Private commentsField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property retencion() As AddendaTORDATRARetencion
        Get
            ' Returns whatever was last assigned, either by the caller or by XmlSerializer while
            ' reading the retencion attribute.
            Return Me.retencionField
        End Get
        Set
            Me.retencionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Brand() As AddendaTORDATRABrand
        Get
            ' The attribute has no explicit name, so the XML name is the property name "Brand",
            ' capitalised. Renaming the property would change the XML that is produced.
            Return Me.brandField
        End Get
        Set
            Me.brandField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Vendor() As String
        Get
            ' The XML attribute is "Vendor" with a capital V, again taken from the property name.
            ' Incoming XML must match that case, because attribute names are case-sensitive.
            Return Me.vendorField
        End Get
        Set
            Me.vendorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute("nombre_buque-vessel_name")>  _
    Public Property nombre_buquevessel_name() As String
        Get
            ' The XML name "nombre_buque-vessel_name" contains a hyphen, which a VB identifier
            ' cannot hold. The name is therefore given explicitly in the attribute, and only that
            ' string has to match the incoming XML.
            Return Me.nombre_buquevessel_nameField
        End Get
        Set
            Me.nombre_buquevessel_nameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute("viaje_numero-voyage_number")>  _
    Public Property viaje_numerovoyage_number() As String
        Get
            Return Me.viaje_numerovoyage_numberField
        End Get
        Set
            Me.viaje_numerovoyage_numberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute("fecha_zarpe-departure_date")>  _
    Public Property fecha_zarpedeparture_date() As String
        Get
            Return Me.fecha_zarpedeparture_dateField
        End Get
        Set
            Me.fecha_zarpedeparture_dateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute("fecha_atraque-berthing_date")>  _
    Public Property fecha_atraqueberthing_date() As String
        Get
            Return Me.fecha_atraqueberthing_dateField
        End Get
        Set
            Me.fecha_atraqueberthing_dateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute("orden_compra-po_number")>  _
    Public Property orden_comprapo_number() As String
        Get
            Return Me.orden_comprapo_numberField
        End Get
        Set
            Me.orden_comprapo_numberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute("orden_trabajo-work_order_ean_upc")>  _
    Public Property orden_trabajowork_order_ean_upc() As String
        Get
            ' The XML name is given explicitly as "orden_trabajo-work_order_ean_upc". The value is
            ' kept as text, so any leading zeros in a code survive a round trip.
            Return Me.orden_trabajowork_order_ean_upcField
        End Get
        Set
            Me.orden_trabajowork_order_ean_upcField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property po_line_number() As String
        Get
            Return Me.po_line_numberField
        End Get
        Set
            Me.po_line_numberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute("cantidad_unidades-unnits")>  _
    Public Property cantidad_unidadesunnits() As String
        Get
            ' Deserialization matches "cantidad_unidades-unnits" character for character. Editing
            ' that string would break reading of existing documents.
            Return Me.cantidad_unidadesunnitsField
        End Get
        Set
            Me.cantidad_unidadesunnitsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute("valor_unitario-unit_value")>  _
    Public Property valor_unitariounit_value() As String
        Get
            ' The unit value is kept as text with no culture-specific number parsing, so decimal
            ' separators stay as supplied.
            Return Me.valor_unitariounit_valueField
        End Get
        Set
            Me.valor_unitariounit_valueField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property requisition_delivery_date() As String
        Get
            Return Me.requisition_delivery_dateField
        End Get
        Set
            Me.requisition_delivery_dateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property container_number() As String
        Get
            Return Me.container_numberField
        End Get
        Set
            Me.container_numberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property material_description() As String
        Get
            Return Me.material_descriptionField
        End Get
        Set
            Me.material_descriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property material_number() As String
        Get
            Return Me.material_numberField
        End Get
        Set
            Me.material_numberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property order_value() As String
        Get
            ' The order total is not computed from the quantity and unit value; it is whatever
            ' text was assigned.
            Return Me.order_valueField
        End Get
        Set
            Me.order_valueField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property porcentaje_iva() As String
        Get
            Return Me.porcentaje_ivaField
        End Get
        Set
            Me.porcentaje_ivaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property iva_importe() As String
        Get
            Return Me.iva_importeField
        End Get
        Set
            Me.iva_importeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property importe_retencion() As String
        Get
            Return Me.importe_retencionField
        End Get
        Set
            Me.importe_retencionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property semana_facturar() As String
        Get
            ' The week to bill is free text, and no range or format is enforced.
            Return Me.semana_facturarField
        End Get
        Set
            Me.semana_facturarField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property comments() As String
        Get
            ' Like the other attributes, comments is written unqualified, with no namespace
            ' prefix, because no namespace is given in its XmlAttribute.
            Return Me.commentsField
        End Get
        Set
            Me.commentsField = value
        End Set
    End Property
End Class
