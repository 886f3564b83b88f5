' Binds the embedded layout rptMenuItemDetail.rpt to a typed ReportClass and exposes its five
' sections and eleven parameter fields as read-only properties, each a positional lookup into the
' loaded definition. A second component, CachedrptMenuItemDetail, implements ICachedReport so that
' a caching report source can ask it for new documents through CreateReport and read fixed cache
' settings. Neither class keeps fields of its own. All state lives in the ReportDocument that the
' base class loads from the named resource. Option Strict Off permits implicit narrowing and late
' binding throughout the file.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Drawing

''' <summary>
''' The base ReportClass finds its layout through ResourceName, so renaming or moving the .rpt
''' without changing the returned string breaks loading.
''' </summary>
Public Class rptMenuItemDetail
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' The setter discards the value, so the resource name stays fixed whatever a caller or
    ''' designer assigns.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "rptMenuItemDetail.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    Public Sub New()
        MyBase.New()
    End Sub

    <Browsable(False), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeader() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Sections are fetched by index, not by name, so these five getters rely on the .rpt
            ' keeping the order report header, page header, details, report footer, page footer;
            ' adding or reordering a section in the layout shifts every later index.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageHeader() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Details() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooter() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' ReportFooter sits at index 3, ahead of PageFooter at 4, which follows the section
            ' order of the layout rather than the order in which they print on a page.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageFooter() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col1() As CrystalDecisions.Shared.IParameterField
        Get
            ' Parameter_col1 through Parameter_col11 map to ParameterFields(0) through (10), one
            ' below the number in the name; for example Parameter_col5 reads index 4, and a layout
            ' with fewer than eleven parameters makes the higher getters fail at the index lookup.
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
            ' This is the highest index read here, so the layout must define at least eleven
            ' parameter fields for this getter to succeed.
            Return Me.DataDefinition.ParameterFields(10)
        End Get
    End Property

End Class

''' <summary>
''' A factory component for report sources that cache documents; it adds no behaviour beyond handing
''' out rptMenuItemDetail instances with constant cache settings.
''' </summary>
<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptMenuItemDetail
    Inherits Component
    Implements CrystalDecisions.ReportSource.ICachedReport

#Region " Constructors "

    Public Sub New()
        MyBase.New()
    End Sub

#End Region

#Region " Implemented Methods "

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        ' Each call builds a new instance rather than reusing one, and copying this component's
        ' Site passes on its container context, which is Nothing when the component is not sited.
        Dim report As rptMenuItemDetail = New rptMenuItemDetail()
        report.Site = Site
        Return report
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String
        key = Nothing
        ' The default cache key is generated by ReportSource. 
        ' To customize this, supply your own key for the Return value.
        Return key
    End Function

    ''' <summary>
    ''' The getter is a constant True and the setter ignores its input, so caching cannot be
    ''' switched off at run time through this property.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)
            ' do nothing........this report is always cached
        End Set
    End Property

    ''' <summary>
    ''' A fixed False means documents from this component do not opt in to sharing database logon
    ''' information, and assignments have no effect.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal Value As Boolean)
            'do nothing
        End Set
    End Property
    ''' <summary>
    ''' This always reports the library's DEFAULT_TIMEOUT constant, and any value assigned here is
    ''' dropped.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get

        Set(ByVal Value As TimeSpan)
            'Do nothing, we want to use the default timeout...
        End Set
    End Property


#End Region

End Class
