' Supplies the caching layer with new rptNCSalesUserWiseReport instances through ICachedReport.
' The caching layer reads the three properties to decide whether to cache, whether to share
' database logon details, and how long an entry lasts. It calls CreateReport for each new report
' and GetCustomizedCacheKey for a key.
Option Strict Off
Option Explicit On

Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports System.ComponentModel
Imports System.Drawing

<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptNCSalesUserWiseReport
    Inherits Component
    Implements ICachedReport

#Region " Constructors "


    Public Sub New()
        MyBase.New()
    End Sub

#End Region

    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            ' Always true. The setter discards any assignment, so only a subclass override can
            ' change this.
            Return True
        End Get
        Set(ByVal Value As Boolean)
            ' read only
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            ' Always false, whatever is assigned.
            Return False
        End Get
        Set(ByVal Value As Boolean)
            ' read only
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            ' The timeout comes from the shared constant, not from this class.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As TimeSpan)
            ' do nothing
        End Set
    End Property

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As rptNCSalesUserWiseReport = New rptNCSalesUserWiseReport
        ' The new report gets the same component Site as this wrapper, so both belong to the same
        ' container.
        rpt.Site = Me.Site
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        ' Stays Nothing for every request, so no request-specific key is ever supplied.
        Dim key As String = Nothing

        Return key
    End Function
End Class
