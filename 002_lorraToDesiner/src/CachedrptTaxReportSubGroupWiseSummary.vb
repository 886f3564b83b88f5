' Wraps the Crystal Reports class rptTaxReportSubGroupWiseSummary as a designer component that
' report-source caching reaches through ICachedReport. CreateReport builds a fresh report on every
' call and hands it this component's Site. The other members supply fixed caching settings: always
' cacheable, never sharing database logon details, and the library's default timeout. Their
' setters discard whatever is assigned.
Option Strict On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Imports System.Drawing

<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedrptTaxReportSubGroupWiseSummary
    Inherits Component
    Implements ICachedReport

#Region "ICachedReport Members"

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As New rptTaxReportSubGroupWiseSummary
        ' Copying the Site lets the report use the same container services as its wrapper; Site is
        ' Nothing when the component has not been sited.
        rpt.Site = Site

        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing

        'The default cache Key is produced by ReportSource
        Return key
    End Function

    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            'do nothing
        End Set
    End Property


    ''' <summary>
    ''' Fixed at False, so cached copies never share database logon details; assigning True through
    ''' the setter has no effect.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
            'do nothing
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
            'do nothing
        End Set
    End Property

#End Region


End Class
