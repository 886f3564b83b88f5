Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Imports System.Drawing

''' <summary>
''' Typed wrapper over the embedded rptPaymentByUser.rpt, a layout with one grouping level. The
''' section and parameter properties index the loaded definition by position and must be kept in
''' step with the .rpt.
''' </summary>
Public Class rptPaymentByUser
    Inherits ReportClass

    Public Sub New()
    End Sub

    ''' <summary>
    ''' The setter ignores its value, so the report always loads rptPaymentByUser.rpt. Renaming the
    ''' file means changing this string.
    ''' </summary>
    Public Overrides Property ResourceName As String
        Get
            Return "rptPaymentByUser.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

#Region "Report Sections"

    ''' <summary>
    ''' Hidden from the property grid and designer serialization, because sections exist only once
    ''' the layout is loaded. Section1 is index 0, the first section in layout order.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1 As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2 As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection1 As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The group header sits at index 2, after the report and page headers and before the
            ' detail band.
            Return ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3 As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section3 lies between the group header and the group footer, so it is the band
            ' repeated for each record inside a group.
            Return ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection1 As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Adding a second grouping level inserts extra header and footer sections and shifts
            ' this index and all later ones.
            Return ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4 As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5 As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(6)
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Fetched by position, not by name. The .rpt must list at least eleven parameters, and
    ''' reordering them changes what each property returns.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col1 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col2 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col3 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col4 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col5 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(4)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col6 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(5)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col7 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(6)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col8 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(7)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col9 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(8)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col10 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(9)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col11 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(10)
        End Get
    End Property
End Class

''' <summary>
''' Represents a cached version of rptPaymentByUser.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptPaymentByUser
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' Holds no state; every setting below is a constant.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Indicates if the report should be cached.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            ' Always True, and assignments are discarded, so only an override can turn caching
            ' off.
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' When the object is cached, this property determines if each view of the report has its
    ''' own database logon information, or if all views share the same logon information. Returns
    ''' True if each view of the report shares the same logon information. Returns False if each
    ''' view has its own logon information.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            ' False keeps database logon information separate for each cached view; assignments
            ' are discarded.
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Specifies the length of time the report is cached. After this length of time
    ''' elapses the report is refreshed. If set to CachedReportConstants.NO_EXPIRATION, the report is cached indefinitely.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' Library default lifetime; the setter drops any value.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Creates a new instance of the cached report.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        ' A new report on each call, so cached views never share one report object.
        Dim report As rptPaymentByUser = New rptPaymentByUser
        ' Passes this component's Site on, so the report joins the same container, or stays
        ' unsited when this component is.
        report.Site = Me.Site
        Return report
    End Function

    ''' <summary>
    ''' Returns a string that is used for identifying the report in the cache. When overridden
    ''' in a derived class, returns a string that uniquely identifies the instance of the report.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' The request is ignored, so every request for this report falls back to the same default
        ' key.
        Dim key As String = Nothing

        ' Returning Nothing causes the default cache key to be generated.
        Return key
    End Function

End Class
