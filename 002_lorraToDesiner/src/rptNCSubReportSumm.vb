' Binds a Crystal Reports layout to a typed class and provides a cache-aware factory for it.
' rptNCSubReportSumm takes the embedded report named by ResourceName and exposes that report's
' five sections and twenty parameter fields by fixed position in ReportDefinition.Sections and
' DataDefinition.ParameterFields. CachedrptNCSubReportSumm implements ICachedReport. A caching
' report source asks it whether to cache, for how long and under which key, then calls
' CreateReport to build a new rptNCSubReportSumm that carries this component's Site. Every
' accessor depends on the .rpt file keeping the same section and parameter order as these indexes.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Imports System.Drawing

''' <summary>
''' The accessors here are tied to positions in the designed report, not to names. If sections or
''' parameters are added, removed or reordered in the .rpt file, a property returns a different
''' object or fails with an index out of range.
''' </summary>
Public Class rptNCSubReportSumm
    Inherits ReportClass

    ''' <summary>
    ''' Nothing is set up here; the ReportClass base uses ResourceName to find the report
    ''' definition.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' The setter discards its value, so the resource name stays fixed and assigning to it has no
    ''' effect.
    ''' </summary>
    Public Overrides Property ResourceName As String
        Get
            ' This string must match the name of the .rpt resource embedded in the assembly;
            ' renaming either one alone breaks loading.
            Return "rptNCSubReportSumm.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

#Region "Report Sections"

    ''' <summary>
    ''' These attributes hide the accessor from the property grid and stop the designer from
    ''' serializing it. The value is read from the loaded definition each time rather than stored on
    ''' this object.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeader As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 0 is the first section in the layout's order; the property name only labels
            ' that position.
            Return ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageHeader As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Second section in layout order.
            Return ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Details As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Third section; the detail rows are repeated once per record.
            Return ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooterSection1 As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The report footer sits at index 3, before the page footer at index 4, because the
            ' indexes follow the layout's order rather than a header and footer pairing.
            Return ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageFooter As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Last of the five sections, so the layout must define at least five sections.
            Return ReportDefinition.Sections(4)
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Parameters are read by position: ColN returns ParameterFields(N-1). For example,
    ''' Parameter_col1 reads index 0 and Parameter_Col12 reads index 11.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col1 As CrystalDecisions.Shared.IParameterField
        Get
            ' Returns the live parameter field from the data definition, so a value set through it
            ' applies to this report instance.
            Return DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col2 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col3 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col4 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col5 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(4)
        End Get
    End Property
    ''' <summary>
    ''' Same pattern continues, with index 5 for column six.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col6 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(5)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col7 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(6)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col8 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(7)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col9 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(8)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col10 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(9)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col11 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(10)
        End Get
    End Property
    ''' <summary>
    ''' From twelve on, the names use "Col" instead of "col". Visual Basic identifiers are not
    ''' case-sensitive, so callers can use either spelling, and the index mapping does not change.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col12 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(11)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col13 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(12)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col14 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(13)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col15 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(14)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col16 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(15)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col17 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(16)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col18 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(17)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col19 As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(18)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col20 As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 19 means the layout must define at least twenty parameters, or reading this
            ' property throws.
            Return DataDefinition.ParameterFields(19)
        End Get
    End Property
End Class

''' <summary>
''' Represents a cached version of rptNCSubReportSumm.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptNCSubReportSumm
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' The parameterless constructor lets the designer place this component on a container; it
    ''' holds no state of its own.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Indicates if the report should be cached.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            ' The getter returns True on every call and the setter ignores its input. Caching can
            ' only be turned off by overriding this property in a derived class.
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
            ' Returning False gives each cached view its own logon information; any value assigned
            ' is dropped.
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
            ' Uses the library's default timeout. Changing it needs an override, because the
            ' setter discards the value.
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
        ' A new instance is built on each call, so each caller gets its own report document rather
        ' than a shared one.
        Dim report As rptNCSubReportSumm = New rptNCSubReportSumm
        ' Passing the component's Site gives the report the same container services. If this
        ' component is not sited, Nothing is assigned.
        report.Site = Me.Site
        Return report
    End Function

    ''' <summary>
    ''' Returns a string that is used for identifying the report in the cache. When overridden
    ''' in a derived class, returns a string that uniquely identifies the instance of the report.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' The request argument is never read, so every request gets the same default key
        ' regardless of its context.
        Dim key As String = Nothing

        ' Returning Nothing causes the default cache key to be generated.
        Return key
    End Function

End Class
