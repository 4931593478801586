Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/esquemas/retencionpago/1"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.sat.gob.mx/esquemas/retencionpago/1", IsNullable:=false)>  _
Public Class Retenciones
    
    Private emisorField As RetencionesEmisor
    
    Private receptorField As RetencionesReceptor
    
    Private periodoField As RetencionesPeriodo
    
    Private totalesField As RetencionesTotales
    
    Private complementoField As RetencionesComplemento
    
    Private addendaField As RetencionesAddenda
    
    Private versionField As String
    
    Private folioIntField As String
    
    Private selloField As String
    
    Private numCertField As String
    
    Private certField As String
    
    Private fechaExpField As Date
    
    Private cveRetencField As String
    
    Private descRetencField As String
    
    Public Sub New()
        MyBase.New
        Me.versionField = "1.0"
    End Sub
    
    Public Property Emisor() As RetencionesEmisor
        Get
            Return Me.emisorField
        End Get
        Set
            Me.emisorField = value
        End Set
    End Property
    
    Public Property Receptor() As RetencionesReceptor
        Get
            Return Me.receptorField
        End Get
        Set
            Me.receptorField = value
        End Set
    End Property
    
    Public Property Periodo() As RetencionesPeriodo
        Get
            Return Me.periodoField
        End Get
        Set
            Me.periodoField = value
        End Set
    End Property
    
    Public Property Totales() As RetencionesTotales
        Get
            Return Me.totalesField
        End Get
        Set
            Me.totalesField = value
        End Set
    End Property
    
    Public Property Complemento() As RetencionesComplemento
        Get
            Return Me.complementoField
        End Get
        Set
            Me.complementoField = value
        End Set
    End Property
    
    Public Property Addenda() As RetencionesAddenda
        Get
            Return Me.addendaField
        End Get
        Set
            Me.addendaField = value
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
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property FolioInt() As String
        Get
            Return Me.folioIntField
        End Get
        Set
            Me.folioIntField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Sello() As String
        Get
            Return Me.selloField
        End Get
        Set
            Me.selloField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property NumCert() As String
        Get
            Return Me.numCertField
        End Get
        Set
            Me.numCertField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Cert() As String
        Get
            Return Me.certField
        End Get
        Set
            Me.certField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property FechaExp() As Date
        Get
            Return Me.fechaExpField
        End Get
        Set
            Me.fechaExpField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property CveRetenc() As String
        Get
            Return Me.cveRetencField
        End Get
        Set
            Me.cveRetencField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property DescRetenc() As String
        Get
            Return Me.descRetencField
        End Get
        Set
            Me.descRetencField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/esquemas/retencionpago/1")>  _
Public Class RetencionesEmisor
    
    Private rFCEmisorField As String
    
    Private nomDenRazSocEField As String
    
    Private cURPEField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property RFCEmisor() As String
        Get
            Return Me.rFCEmisorField
        End Get
        Set
            Me.rFCEmisorField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property NomDenRazSocE() As String
        Get
            Return Me.nomDenRazSocEField
        End Get
        Set
            Me.nomDenRazSocEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property CURPE() As String
        Get
            Return Me.cURPEField
        End Get
        Set
            Me.cURPEField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/esquemas/retencionpago/1")>  _
Public Class RetencionesReceptor
    
    Private itemField As Object
    
    Private nacionalidadField As RetencionesReceptorNacionalidad
    
    <System.Xml.Serialization.XmlElementAttribute("Extranjero", GetType(RetencionesReceptorExtranjero)),  _
     System.Xml.Serialization.XmlElementAttribute("Nacional", GetType(RetencionesReceptorNacional))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Nacionalidad() As RetencionesReceptorNacionalidad
        Get
            Return Me.nacionalidadField
        End Get
        Set
            Me.nacionalidadField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/esquemas/retencionpago/1")>  _
Public Class RetencionesReceptorExtranjero
    
    Private numRegIdTribField As String
    
    Private nomDenRazSocRField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property NumRegIdTrib() As String
        Get
            Return Me.numRegIdTribField
        End Get
        Set
            Me.numRegIdTribField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property NomDenRazSocR() As String
        Get
            Return Me.nomDenRazSocRField
        End Get
        Set
            Me.nomDenRazSocRField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/esquemas/retencionpago/1")>  _
Public Class RetencionesReceptorNacional
    
    Private rFCRecepField As String
    
    Private nomDenRazSocRField As String
    
    Private cURPRField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property RFCRecep() As String
        Get
            Return Me.rFCRecepField
        End Get
        Set
            Me.rFCRecepField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property NomDenRazSocR() As String
        Get
            Return Me.nomDenRazSocRField
        End Get
        Set
            Me.nomDenRazSocRField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property CURPR() As String
        Get
            Return Me.cURPRField
        End Get
        Set
            Me.cURPRField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/esquemas/retencionpago/1")>  _
Public Class RetencionesPeriodo
    
    Private mesIniField As Integer
    
    Private mesFinField As Integer
    
    Private ejercField As Integer
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property MesIni() As Integer
        Get
            Return Me.mesIniField
        End Get
        Set
            Me.mesIniField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property MesFin() As Integer
        Get
            Return Me.mesFinField
        End Get
        Set
            Me.mesFinField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Ejerc() As Integer
        Get
            Return Me.ejercField
        End Get
        Set
            Me.ejercField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/esquemas/retencionpago/1")>  _
Public Class RetencionesTotales
    
    Private impRetenidosField() As RetencionesTotalesImpRetenidos
    
    Private montoTotOperacionField As Decimal
    
    Private montoTotGravField As Decimal
    
    Private montoTotExentField As Decimal
    
    Private montoTotRetField As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("ImpRetenidos")>  _
    Public Property ImpRetenidos() As RetencionesTotalesImpRetenidos()
        Get
            Return Me.impRetenidosField
        End Get
        Set
            Me.impRetenidosField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property montoTotOperacion() As Decimal
        Get
            Return Me.montoTotOperacionField
        End Get
        Set
            Me.montoTotOperacionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property montoTotGrav() As Decimal
        Get
            Return Me.montoTotGravField
        End Get
        Set
            Me.montoTotGravField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property montoTotExent() As Decimal
        Get
            Return Me.montoTotExentField
        End Get
        Set
            Me.montoTotExentField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property montoTotRet() As Decimal
        Get
            Return Me.montoTotRetField
        End Get
        Set
            Me.montoTotRetField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/esquemas/retencionpago/1")>  _
Public Class RetencionesTotalesImpRetenidos
    
    Private baseRetField As Decimal
    
    Private baseRetFieldSpecified As Boolean
    
    Private impuestoField As RetencionesTotalesImpRetenidosImpuesto
    
    Private impuestoFieldSpecified As Boolean
    
    Private montoRetField As Decimal
    
    Private tipoPagoRetField As RetencionesTotalesImpRetenidosTipoPagoRet
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property BaseRet() As Decimal
        Get
            Return Me.baseRetField
        End Get
        Set
            Me.baseRetField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BaseRetSpecified() As Boolean
        Get
            Return Me.baseRetFieldSpecified
        End Get
        Set
            Me.baseRetFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Impuesto() As RetencionesTotalesImpRetenidosImpuesto
        Get
            Return Me.impuestoField
        End Get
        Set
            Me.impuestoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ImpuestoSpecified() As Boolean
        Get
            Return Me.impuestoFieldSpecified
        End Get
        Set
            Me.impuestoFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property montoRet() As Decimal
        Get
            Return Me.montoRetField
        End Get
        Set
            Me.montoRetField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property TipoPagoRet() As RetencionesTotalesImpRetenidosTipoPagoRet
        Get
            Return Me.tipoPagoRetField
        End Get
        Set
            Me.tipoPagoRetField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/esquemas/retencionpago/1")>  _
Public Class RetencionesComplemento
    
    Private anyField() As System.Xml.XmlElement
    
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set
            Me.anyField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.sat.gob.mx/esquemas/retencionpago/1")>  _
Public Class RetencionesAddenda
    
    Private anyField() As System.Xml.XmlElement
    
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set
            Me.anyField = value
        End Set
    End Property
End Class
