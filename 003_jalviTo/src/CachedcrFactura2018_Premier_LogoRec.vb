<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedcrFactura2018_Premier_LogoRec
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

	Public Sub New()
	MyBase.New
	End Sub
	Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
	Get
	Return true
	End Get
	Set
	End Set
	End Property

	Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
    Get
    Return false
    End Get
    Set
    End Set
    End Property

	Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
    Get
    Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
    End Get
    Set
    End Set
    End Property

	Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
	Dim rpt As crFactura2018_Premier_LogoRec = New crFactura2018_Premier_LogoRec
	rpt.Site = Me.Site
	Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
    Dim key As String = Nothing
    'The default key is created by determining the locale of the current thread
    'if you add additional parameters that effect the report content
    'you should create a custom key so that the saved reports are
    'identified correctly.  An example would be if you were
    'prompting the user for a download type such as PDF Format
    'or Excel Format, and storing these different formats in the
    'cache
    Return key
    End Function

End Class
