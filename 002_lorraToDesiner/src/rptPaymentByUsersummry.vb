Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Imports System.Drawing

''' <summary>
''' Typed wrapper over the embedded rptPaymentByUsersummry.rpt. Sections and parameters are read by
''' position, so the layout and these indexes must change together.
''' </summary>
Public Class rptPaymentByUsersummry
    Inherits ReportClass

    Public Sub New()
    End Sub

    ''' <summary>
    ''' The setter ignores its value, so this exact resource name is always loaded and must follow
    ''' any rename of the .rpt file.
    ''' </summary>
    Public Overrides Property ResourceName As String
        Get
            Return "rptPaymentByUsersummry.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

#Region "Report Sections"

    ''' <summary>
    ''' Hidden from the property grid and designer serialization, because sections exist only after
    ''' loading. This layout has five sections and no group bands, so indexes 0 to 4 cover it.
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
    Public ReadOnly Property Section3 As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' With no group bands, Section3 at index 2 is the detail band; adding a group would
            ' shift this index and the later ones.
            Return ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4 As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5 As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(4)
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Position 0 in ParameterFields, not a lookup by name. The .rpt must define at least eleven
    ''' parameters, in this order, for the properties below to return the intended fields.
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
''' Represents a cached version of rptPaymentByUsersummry.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptPaymentByUsersummry
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' Holds no state; each setting below is a constant.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Indicates if the report should be cached.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            ' Always True; assignments are discarded, so a derived class must override this to
            ' disable caching.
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
            ' False keeps database logon information per cached view; the setter discards
            ' assignments.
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
            ' Library default lifetime; assigned values are ignored.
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
        ' A new report is created on every call.
        Dim report As rptPaymentByUsersummry = New rptPaymentByUsersummry
        ' Sharing the component's Site places the report in the same container; it stays unsited
        ' if this component is.
        report.Site = Me.Site
        Return report
    End Function

    ''' <summary>
    ''' Returns a string that is used for identifying the report in the cache. When overridden
    ''' in a derived class, returns a string that uniquely identifies the instance of the report.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' The request is not read, so the key is the same for every request.
        Dim key As String = Nothing

        ' Returning Nothing causes the default cache key to be generated.
        Return key
    End Function

End Class
