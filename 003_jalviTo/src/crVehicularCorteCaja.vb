' Wraps the embedded layout crVehicularCorteCaja.rpt in a typed report class and a companion
' component that the report caching service uses to obtain new instances. The report class exposes
' seven sections, with a single group level, by fixed position in ReportDefinition.Sections. The
' cached component answers the cache settings with constants: cacheable, unshared logon and the
' library's default timeout, and its CreateReport builds a new report and hands it this
' component's Site.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel

Public Class crVehicularCorteCaja
    Inherits ReportClass
    
    Public Overrides Property ResourceName() As String
        Get
            ' Embedded layout file name; writes to this property are discarded.
            Return "crVehicularCorteCaja.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overrides Property NewGenerator() As Boolean
        Get
            ' Always True, whatever a caller assigns.
            Return true
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overrides Property FullResourceName() As String
        Get
            ' Qualified resource name built from the root namespace and the same file name; keep
            ' it consistent with ResourceName on any rename.
            Return "jalviTo.crVehicularCorteCaja.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' These attributes keep the section properties out of the designer's property grid and out of
    ''' its serialized code.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section1() As Section
        Get
            ' Section properties map to positions 0 through 6 of the layout, so reordering
            ' sections in the .rpt changes what each one returns.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section2() As Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property GroupHeaderSection1() As Section
        Get
            ' Index 2 is the group header, which precedes the detail section at index 3.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section3() As Section
        Get
            ' Detail section framed by the group header and footer, so it is printed for each
            ' record inside each group.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property GroupFooterSection1() As Section
        Get
            ' Index 4 is the group footer that ends each group, before the two closing sections.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section4() As Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section5() As Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property
End Class

''' <summary>
''' Toolbox image report.bmp is taken from the assembly that holds ExportOptions.
''' </summary>
<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedcrVehicularCorteCaja
    Inherits Component
    Implements ICachedReport
    
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            ' Fixed at True, so the caching service may keep and reuse instances built by
            ' CreateReport.
            Return true
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            ' Fixed at False, so cached copies do not share database logon information.
            Return false
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            ' Returns the library's default timeout constant rather than a value chosen for this
            ' report.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As crVehicularCorteCaja = New crVehicularCorteCaja
        ' The new report joins the same container as this component through its Site.
        rpt.Site = Me.Site
        Return rpt
    End Function
    
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        ' No custom key is built; returning Nothing leaves key generation to the caching service.
        Dim key As String = Nothing
        Return key
    End Function
End Class
