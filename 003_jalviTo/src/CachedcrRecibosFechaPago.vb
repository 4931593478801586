' Wraps the crRecibosFechaPago report in the Crystal Reports ICachedReport contract so that a
' viewer can cache and share it. CreateReport returns a new report on each call, and the fixed
' property values set the policy: cacheable, no shared database logon information, and the
' library's default timeout. The setters have empty bodies, so assignments to these properties are
' dropped.
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System
Imports System.ComponentModel
''' <summary>
''' This class basically implements the ICachedReport interface.  This is used as a wrapper
''' so that we can allow for cache sharing by 
''' Crystal Report Viewer Control.
''' </summary>
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedcrRecibosFechaPago
    Inherits Component
Implements ICachedReport

    Public Sub New()
        MyBase.New
    End Sub

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        ' Every request gets Nothing, so no customized cache key is supplied.
        Dim key As String = Nothing
        Return key
    End Function

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As crRecibosFechaPago = New crRecibosFechaPago
        ' The new report takes this wrapper's Site, which is Nothing unless the wrapper has been
        ' sited.
        rpt.Site = Me.Site
        Return rpt
    End Function

    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return true
        End Get
        Set
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return false
        End Get
        Set
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property
End Class
