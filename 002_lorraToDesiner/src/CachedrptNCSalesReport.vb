' Wraps rptNCSalesReport as a cacheable report source. CreateReport builds a new report document
' and gives it this component's Site. The caching properties return fixed values, and their
' setters ignore whatever is assigned.
Imports System.ComponentModel
Imports System.Drawing
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine

<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptNCSalesReport
    Inherits Component
    Implements ICachedReport
    
    Public Overridable Overloads Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
 
		' Each call makes a new document instance; no instance is reused between calls.
		Dim rptDoc As rptNCSalesReport = New rptNCSalesReport()

		' If this component has no site, Site is Nothing, and the new document is left without a
		' site as well.
		rptDoc.Site = Site
		Return rptDoc

    End Function
    
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' Nothing is returned for every request, so no per-request key is built.
        Dim key As String = Nothing

        Return key
    End Function
    
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
    Get
        Return True
    End Get
    Set
        'Do nothing
    End Set
    End Property
    
    ''' <summary>
    ''' Always reads False, whatever value was last assigned.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
    Get
        Return False
    End Get
    Set
        'Do nothing
    End Set
    End Property
    
    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
    Get
        ' Always uses the library's default timeout constant, and assigned values are discarded.
        Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
    End Get
    Set(Value As System.TimeSpan)
        'Do nothing
    End Set
    End Property
    
End Class
