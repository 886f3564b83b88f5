' Wraps an embedded Crystal Reports layout in a typed report class and pairs it with a component
' that the Crystal report-caching infrastructure can use to build that report.
' rptGroupSalesRegisterWithItemSummary names its embedded resource through ResourceName. It
' exposes nine layout sections and twenty parameter fields purely by their position in the loaded
' definition, so each accessor is only as correct as the order inside the .rpt file.
' CachedrptGroupSalesRegisterWithItemSummary implements ICachedReport. Its fixed property values
' describe caching behaviour to the caller, CreateReport builds a fresh report on demand, and
' GetCustomizedCacheKey decides whether a built report may be reused.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports System.ComponentModel
Imports System.Drawing


''' <summary>
''' Each accessor below reads ReportDefinition or DataDefinition at call time, so nothing is
''' captured at construction and every call reflects whatever layout is currently loaded.
''' </summary>
Public Class rptGroupSalesRegisterWithItemSummary
    Inherits ReportClass

    ''' <summary>
    ''' ReportClass uses this name to find the .rpt layout embedded in the assembly, so it must
    ''' match that resource's file name. The setter discards any assigned value, so the name cannot
    ''' be redirected at runtime.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            ' Renaming the .rpt file without updating this string leaves the class unable to
            ' locate its layout.
            Return "rptGroupSalesRegisterWithItemSummary.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Browsable(False) and the hidden serialization attribute keep these accessors out of the
    ''' property grid and out of designer-written code, since they are computed views of the loaded
    ''' definition and hold no state of their own.
    ''' </summary>
    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeader() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Sections are looked up by zero-based position, with index 0 taken as the report
            ' header. If the layout gains or loses a section ahead of any index, that accessor and
            ' every later one silently return a different section.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageHeader() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Indexes 2 and 3 are the two group headers, and their footers sit at 6 and 5 in
            ' reverse order. Group 2's footer comes first so the inner grouping closes before the
            ' outer one.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Details() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Details sits at index 4, between the headers and footers. A layout with a different
            ' number of groups would shift it and every footer index after it.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooter() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The report footer is at index 7 and the page footer at 8, the opposite of the header
            ' pair at 0 and 1, so these two indexes must not be swapped when editing.
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageFooter() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property


    ''' <summary>
    ''' Parameter accessors follow the same positional rule over DataDefinition.ParameterFields:
    ''' Parameter_colN reads index N−1, so Parameter_col1 reads 0 and Parameter_col10 reads 9.
    ''' </summary>
    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col1() As CrystalDecisions.Shared.IParameterField
        Get
            ' The layout must declare at least twenty parameters for all accessors to work. With
            ' fewer, only the highest-numbered accessors fail, and only when they are actually
            ' read.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col2() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col3() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col4() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col5() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(4)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col6() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(5)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col7() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(6)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col8() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(7)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col9() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(8)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col10() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(9)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col11() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(10)
        End Get
    End Property

    ''' <summary>
    ''' From 12 onward the names use a capital C, but Visual Basic resolves member names without
    ''' regard to case, so callers may write either spelling; the index is still N−1, here 11.
    ''' </summary>
    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col12() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(11)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col13() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(12)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col14() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(13)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col15() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(14)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col16() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(15)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col17() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(16)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col18() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(17)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col19() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(18)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col20() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 19 is the last parameter this class reaches. Any further parameter in the
            ' layout has no typed accessor and must be read through DataDefinition.ParameterFields
            ' directly.
            Return Me.DataDefinition.ParameterFields(19)
        End Get
    End Property

End Class


''' <summary>
''' The toolbox icon is looked up as the resource report.bmp in the assembly of the ExportOptions
''' type, giving the component an image on a design surface.
''' </summary>
<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptGroupSalesRegisterWithItemSummary
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' IsCacheable reports True to the caching layer, and assignments are ignored. Actual reuse
    ''' still depends on the key that GetCustomizedCacheKey returns.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    ''' <summary>
    ''' Returns False so the caching layer is told not to share database logon information. As with
    ''' the other properties here, the setter has no effect.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    ''' <summary>
    ''' Hands back the library's default timeout constant unchanged. Because the setter is empty, a
    ''' different timeout needs a subclass that overrides this Overridable property.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)

        End Set
    End Property


    ''' <summary>
    ''' The caching layer calls this factory when it needs a report. Each call creates a new
    ''' instance, so no report object is shared between callers of this method.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rptDoc As New rptGroupSalesRegisterWithItemSummary

        ' Copying this component's Site lets the new report reach the same container services.
        ' When the component is not sited, Site is Nothing and the report starts unsited as well.
        rptDoc.Site = Site
        Return rptDoc

    End Function

    ''' <summary>
    ''' The request argument is never read, so the result is identical for every request context and
    ''' every parameter value.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String
        'The following is the rule for a well-formed key
        '1. Return the same key for the same report (reportname)
        '2. Return different keys for different reports
        '3. When the report is parameterized, return different keys for different parameter values
        '4. When the report needs to be refreshed, return different keys for different values of refresh triggering option (ex. database login)
        '5. If no well-formed key is possible, return null

        'The following statement will not cache the report and therefore disables any other server caching option
        key = Nothing

        Return key
    End Function

End Class
