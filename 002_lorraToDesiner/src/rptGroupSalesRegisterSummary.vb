' Wraps the embedded Crystal Reports layout rptGroupSalesRegisterSummary.rpt in a typed report
' class, and adds a component through which caching report hosts obtain new instances of it. The
' report class names its resource through ResourceName. It exposes five sections and twenty
' parameter fields, each fetched by fixed index from the loaded report or data definition. The
' section properties carry layout-style names, but each still returns whatever section sits at its
' index. The cached component reports constant cache settings and builds a new report per
' CreateReport call, passing along its own Site.
Imports System.ComponentModel

''' <summary>
''' ReportClass loads the layout named by ResourceName, and every accessor below indexes into the
''' definition loaded from that resource.
''' </summary>
Public Class rptGroupSalesRegisterSummary
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Always returns the same embedded resource name; the setter ignores its value, so only this
    ''' literal decides which .rpt is loaded.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "rptGroupSalesRegisterSummary.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the property grid by Browsable(False) and left out of designer-generated code by
    ''' the Hidden serialization setting, so only code uses it.
    ''' </summary>
    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeader() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' ReportHeader is simply index 0 of ReportDefinition.Sections; the name does not drive
            ' the lookup.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageHeader() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' PageHeader returns the section at index 1.
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Details() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Details returns the section at index 2.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooter() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' ReportFooter returns index 3, which comes before PageFooter at index 4. The order
            ' here follows position in the loaded definition, not the property names, so check the
            ' layout before relying on either name.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageFooter() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The last section read is index 4, so the layout must hold at least five sections.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col1() As CrystalDecisions.Shared.IParameterField
        Get
            ' Parameter_colN reads ParameterFields(N - 1); for example, Parameter_col5 returns
            ' index 4. The lookup is positional, so the parameter order in the .rpt must match
            ' these properties.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col2() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col3() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col4() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col5() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(4)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col6() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(5)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col7() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(6)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col8() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(7)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col9() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(8)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col10() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(9)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col11() As CrystalDecisions.Shared.IParameterField
        Get
            ' The properties switch from lowercase col to uppercase Col after this one. That
            ' affects only the property names; the indices still continue in sequence, with
            ' Parameter_Col12 at index 11.
            Return Me.DataDefinition.ParameterFields(10)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col12() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(11)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col13() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(12)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col14() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(13)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col15() As CrystalDecisions.Shared.IParameterField
        Get
            ' Worked case: Parameter_Col15 subtracts one and returns ParameterFields(14).
            Return Me.DataDefinition.ParameterFields(14)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col16() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(15)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col17() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(16)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col18() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(17)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col19() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(18)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col20() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 19 is the highest used, so the data definition must contain at least twenty
            ' parameter fields for every accessor to resolve. A parameter inserted earlier in the
            ' .rpt would shift this property onto a different field.
            Return Me.DataDefinition.ParameterFields(19)
        End Get
    End Property
End Class

''' <summary>
''' Uses the resource report.bmp from the assembly that defines ExportOptions as the component's
''' toolbox icon.
''' </summary>
<System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptGroupSalesRegisterSummary
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Returns True on every read; the empty setter discards assignments.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Returns False on every read, and assignments are ignored.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Takes its value from the library's DEFAULT_TIMEOUT constant; callers cannot change it,
    ''' because the setter is empty.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
        End Set
    End Property


    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As rptGroupSalesRegisterSummary = New rptGroupSalesRegisterSummary()
        ' Copies the component's Site onto the newly built report so both sit in the same
        ' container context. The report is not reused between calls.
        rpt.Site = Me.Site
        Return rpt

    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' Nothing is returned for every request, so this class contributes no request-based cache
        ' key.
        Dim key As String = Nothing

        Return key
    End Function

End Class
