' Wraps the embedded Crystal Reports layout crVehicularCartaReporteMensual.rpt in a typed report
' class and pairs it with a component that gives the report caching service fresh instances of it.
' The cached component's CreateReport builds a new crVehicularCartaReporteMensual and passes on
' its own Site. The report class exposes its five layout sections by position, so callers can
' reach them without indexing ReportDefinition.Sections themselves.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel

Public Class crVehicularCartaReporteMensual
    Inherits ReportClass
    
    Public Overrides Property ResourceName() As String
        Get
            ' Short name of the embedded layout; the setter discards any value, so assigning this
            ' property never changes which report is loaded.
            Return "crVehicularCartaReporteMensual.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overrides Property NewGenerator() As Boolean
        Get
            ' Fixed at True, and the empty setter ignores assignments.
            Return true
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overrides Property FullResourceName() As String
        Get
            ' Same file name as ResourceName with the root namespace prefixed; if the .rpt or the
            ' project namespace is renamed, both strings must change together.
            Return "jalviTo.crVehicularCartaReporteMensual.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden from the property grid and from designer code serialization, so these computed views
    ''' of ReportDefinition are never written into form code.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section1() As Section
        Get
            ' The section accessors index Sections by position (0 to 4 here), so they depend on
            ' the layout keeping this section order; adding or removing a section in the .rpt
            ' shifts what each property returns.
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
    Public ReadOnly Property Section3() As Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section4() As Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section5() As Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
End Class

<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedcrVehicularCartaReporteMensual
    Inherits Component
    Implements ICachedReport
    
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return true
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            ' False keeps database logon details per report instead of shared across cached
            ' copies; the setter ignores changes.
            Return false
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            ' Uses the library's default expiry rather than a report-specific time span.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As crVehicularCartaReporteMensual = New crVehicularCartaReporteMensual
        ' Every call returns a separate report object; copying Site places it in the same
        ' container as this component.
        rpt.Site = Me.Site
        Return rpt
    End Function
    
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        ' Returns Nothing rather than a custom key, leaving the cache key to the caching service's
        ' own scheme.
        Dim key As String = Nothing
        Return key
    End Function
End Class
