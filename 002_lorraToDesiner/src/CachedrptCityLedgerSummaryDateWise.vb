' Exposes the rptCityLedgerSummaryDateWise report to the Crystal Reports caching layer via
' ICachedReport, with fixed cache settings and a method that creates new report instances. None of
' the properties keep state: each getter returns a constant and each setter ignores its argument.
' CreateReport returns a fresh report on every call, and GetCustomizedCacheKey supplies no key of
' its own.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Imports System.Drawing

<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptCityLedgerSummaryDateWise
    Inherits System.ComponentModel.Component
    Implements ICachedReport
    ''' <summary>
    ''' Always reports the document as cacheable; the empty setter cannot turn caching off.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Uses the same shared default timeout as the other cached report wrappers; assigning a
    ''' different TimeSpan has no effect.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As TimeSpan)
        End Set
    End Property

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rptDoc As rptCityLedgerSummaryDateWise
        rptDoc = New rptCityLedgerSummaryDateWise()
        ' Passes on this component's site so the report joins the same container; Site is Nothing
        ' when the component is not sited.
        rptDoc.Site = Me.Site
        Return rptDoc
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String
        key = Nothing
        'The default is to return a Nothing reference (or in Visual Basic, Nothing) and
        'have the CRystal Report Engine default key generation be used.
        Return key
    End Function


End Class
