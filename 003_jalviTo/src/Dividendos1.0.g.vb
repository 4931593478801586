Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/esquemas/retencionpago/1/dividendos"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.sat.gob.mx/esquemas/retencionpago/1/dividendos", IsNullable:=False)>  _
Public Class Dividendos

    Private dividOUtilField As DividendosDividOUtil

    Private remanenteField As DividendosRemanente

    Private versionField As String

    Public Sub New()
        MyBase.New
        Me.versionField = "1.0"
    End Sub

    Public Property DividOUtil() As DividendosDividOUtil
        Get
            Return Me.dividOUtilField
        End Get
        Set
            Me.dividOUtilField = value
        End Set
    End Property

    Public Property Remanente() As DividendosRemanente
        Get
            Return Me.remanenteField
        End Get
        Set
            Me.remanenteField = value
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
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/esquemas/retencionpago/1/dividendos")>  _
Public Class DividendosDividOUtil

    Private cveTipDivOUtilField As DividendosDividOUtilCveTipDivOUtil

    Private montISRAcredRetMexicoField As Decimal

    Private montISRAcredRetExtranjeroField As Decimal

    Private montRetExtDivExtField As Decimal

    Private montRetExtDivExtFieldSpecified As Boolean

    Private tipoSocDistrDivField As DividendosDividOUtilTipoSocDistrDiv

    Private montISRAcredNalField As Decimal

    Private montISRAcredNalFieldSpecified As Boolean

    Private montDivAcumNalField As Decimal

    Private montDivAcumNalFieldSpecified As Boolean

    Private montDivAcumExtField As Decimal

    Private montDivAcumExtFieldSpecified As Boolean

    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property CveTipDivOUtil() As DividendosDividOUtilCveTipDivOUtil
        Get
            Return Me.cveTipDivOUtilField
        End Get
        Set
            Me.cveTipDivOUtilField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property MontISRAcredRetMexico() As Decimal
        Get
            Return Me.montISRAcredRetMexicoField
        End Get
        Set
            Me.montISRAcredRetMexicoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property MontISRAcredRetExtranjero() As Decimal
        Get
            Return Me.montISRAcredRetExtranjeroField
        End Get
        Set
            Me.montISRAcredRetExtranjeroField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property MontRetExtDivExt() As Decimal
        Get
            Return Me.montRetExtDivExtField
        End Get
        Set
            Me.montRetExtDivExtField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MontRetExtDivExtSpecified() As Boolean
        Get
            Return Me.montRetExtDivExtFieldSpecified
        End Get
        Set
            Me.montRetExtDivExtFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property TipoSocDistrDiv() As DividendosDividOUtilTipoSocDistrDiv
        Get
            Return Me.tipoSocDistrDivField
        End Get
        Set
            Me.tipoSocDistrDivField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property MontISRAcredNal() As Decimal
        Get
            Return Me.montISRAcredNalField
        End Get
        Set
            Me.montISRAcredNalField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MontISRAcredNalSpecified() As Boolean
        Get
            Return Me.montISRAcredNalFieldSpecified
        End Get
        Set
            Me.montISRAcredNalFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property MontDivAcumNal() As Decimal
        Get
            Return Me.montDivAcumNalField
        End Get
        Set
            Me.montDivAcumNalField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MontDivAcumNalSpecified() As Boolean
        Get
            Return Me.montDivAcumNalFieldSpecified
        End Get
        Set
            Me.montDivAcumNalFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property MontDivAcumExt() As Decimal
        Get
            Return Me.montDivAcumExtField
        End Get
        Set
            Me.montDivAcumExtField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MontDivAcumExtSpecified() As Boolean
        Get
            Return Me.montDivAcumExtFieldSpecified
        End Get
        Set
            Me.montDivAcumExtFieldSpecified = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/esquemas/retencionpago/1/dividendos")>  _
Public Class DividendosRemanente

    Private proporcionRemField As Decimal

    Private proporcionRemFieldSpecified As Boolean

    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ProporcionRem() As Decimal
        Get
            Return Me.proporcionRemField
        End Get
        Set
            Me.proporcionRemField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ProporcionRemSpecified() As Boolean
        Get
            Return Me.proporcionRemFieldSpecified
        End Get
        Set
            Me.proporcionRemFieldSpecified = value
        End Set
    End Property
End Class
