' Supplies new instances of rptPOSReceipt_Template_Two_PageWise through the Crystal Reports
' ICachedReport contract. Crystal's caching layer can ask it whether to cache, for how long and
' under what key. The three properties give fixed answers and ignore anything assigned to them.
' CreateReport builds a fresh report on every call, and GetCustomizedCacheKey supplies no key of
' its own.
Option Explicit On
Option Strict On

Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptPOSReceipt_Template_Two_PageWise
    Inherits System.ComponentModel.Component
    Implements ICachedReport

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The setter discards its value, so this always reads True. CacheTimeOut and ShareDBLogonInfo
    ''' below also keep their fixed answers.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
            ' Do nothing
        End Set
    End Property

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim report As rptPOSReceipt_Template_Two_PageWise
        report = New rptPOSReceipt_Template_Two_PageWise
        ' Copying Site gives the new report the same component container as this factory.
        report.Site = Me.Site
        Return report
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String
        ' Nothing is returned for every request, whatever the request holds.
        key = Nothing

        Return key
    End Function

End Class
