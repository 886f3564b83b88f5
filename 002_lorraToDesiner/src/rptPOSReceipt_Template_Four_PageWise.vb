' Binds a Crystal Reports receipt layout, loaded from an embedded resource, to a typed class. It
' also offers a cache-aware component that builds instances of that class for the report engine.
' The report class holds no state of its own. Each accessor looks up a report section or a
' parameter field by fixed position, so the layout's collections must stay in the order these
' getters assume. Callers either construct the report directly or let ICachedReport consumers call
' CreateReport on the cached component. Both paths produce the same layout, because the resource
' name is fixed in one place.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Imports System.Drawing

''' <summary>
''' Typed view over a ReportClass. Sections are taken from ReportDefinition.Sections and parameters
''' from DataDefinition.ParameterFields, always by integer position and never by name. The embedded
''' layout therefore needs at least five sections and fifty parameter fields in exactly this order.
''' If a parameter is inserted, removed or reordered in the layout, every later ParameterN getter
''' silently returns a different field. A shorter collection makes the higher getters fail at access
''' time rather than at construction.
''' </summary>
Public Class rptPOSReceipt_Template_Four_PageWise
    Inherits ReportClass
	
    ''' <summary>
    ''' Only the base constructor runs. ReportClass resolves the layout through the ResourceName
    ''' override below, so nothing else is needed here for the report to find its definition.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
	
    ''' <summary>
    ''' The getter always yields the same resource name, and the setter drops whatever value is
    ''' assigned. This keeps the instance bound to this one layout even if outside code tries to
    ''' redirect it.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            ' The name must match the embedded report resource exactly, including the extension.
            ' If the .rpt is renamed or moved, this literal has to change with it, or the layout
            ' cannot be loaded.
            Return "rptPOSReceipt_Template_Four_PageWise.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
	
    ''' <summary>
    ''' Browsable(false) keeps this property out of the designer's property grid.
    ''' DesignerSerializationVisibility.Hidden stops the designer from writing its value into form
    ''' code. Every typed accessor in this class carries both attributes, since all of them are
    ''' read-only views into the loaded definition.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeader() As Section
        Get
            ' Position 0 of the layout's section collection. Every section getter here indexes the
            ' live ReportDefinition on each call instead of caching the Section, so it reflects
            ' the definition currently loaded.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageHeader() As Section
        Get
            ' Position 1, read as the page header by this class.
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Detail() As Section
        Get
            ' Position 2, the section this class treats as the repeating detail band.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportFooter() As Section
        Get
            ' Position 3 is mapped to the report footer and position 4 to the page footer. The
            ' getters follow the order of the layout's section collection, not the order the names
            ' would suggest. Swapping these indexes would hand callers the wrong band.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageFooter() As Section
        Get
            ' Position 4, the last section this class exposes; any further sections in the layout
            ' are reachable only through ReportDefinition.Sections directly.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
	
    ''' <summary>
    ''' Parameter accessors map ParameterN to collection index N-1. For example, Parameter_Col1
    ''' reads index 0 and Parameter_Col12 reads index 11. Each call returns the IParameterField held
    ''' by the current DataDefinition, so callers can read or assign its values through that
    ''' interface.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col1() As IParameterField
        Get
            ' Index 0 is the first parameter field in the layout's declared order. This relies on
            ' that order, not on a field name.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col2() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col3() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col4() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col5() As IParameterField
        Get
            ' Parameter_Col5 maps to index 4, following the same N-1 rule as every accessor in
            ' this run.
            Return Me.DataDefinition.ParameterFields(4)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col6() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(5)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col7() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(6)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col8() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(7)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col9() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(8)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col10() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(9)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col11() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(10)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col12() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(11)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col13() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(12)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col14() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(13)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col15() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(14)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col16() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(15)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col17() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(16)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col18() As IParameterField
        Get
            ' Parameter_Col18 reads index 17. The rule holds across the whole run, so a gap or
            ' misnumbering anywhere would shift the meaning of every later column.
            Return Me.DataDefinition.ParameterFields(17)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col19() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(18)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col20() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(19)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col21() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(20)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col22() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(21)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col23() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(22)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col24() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(23)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col25() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(24)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col26() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(25)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col27() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(26)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col28() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(27)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col29() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(28)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col30() As IParameterField
        Get
            ' Parameter_Col30 reads index 29, still following the N-1 rule.
            Return Me.DataDefinition.ParameterFields(29)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col31() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(30)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col32() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(31)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col33() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(32)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col34() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(33)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col35() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(34)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col36() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(35)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col37() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(36)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col38() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(37)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col39() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(38)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col40() As IParameterField
        Get
            ' Parameter_Col40 reads index 39; ten more accessors follow with the same mapping.
            Return Me.DataDefinition.ParameterFields(39)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col41() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(40)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col42() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(41)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col43() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(42)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col44() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(43)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col45() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(44)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col46() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(45)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col47() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(46)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col48() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(47)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col49() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(48)
        End Get
    End Property
	
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col50() As IParameterField
        Get
            ' The last accessor, Parameter_Col50, reads index 49. Fields at index 50 or beyond
            ' exist only through DataDefinition.ParameterFields, because no typed getter reaches
            ' them.
            Return Me.DataDefinition.ParameterFields(49)
        End Get
    End Property
	
End Class
	
''' <summary>
''' The toolbox icon is the report.bmp resource resolved relative to the ExportOptions type. The
''' class is a Component implementing ICachedReport, so a report cache can ask it for fresh report
''' instances and for its caching settings. It keeps no fields; every setting is a constant returned
''' by a getter.
''' </summary>
<ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")>  _
Public Class CachedrptPOSReceipt_Template_Four_PageWise
    Inherits Component
    Implements ICachedReport
	
    ''' <summary>
    ''' Only the base Component constructor runs. The Site used later by CreateReport is assigned by
    ''' the hosting container, if there is one, not here.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
	
    ''' <summary>
    ''' Hidden from the property grid, like the other cache settings below.
    ''' </summary>
    <Browsable(false)>  _
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            ' Always reports that instances may be cached. The empty setter discards assignments,
            ' so this cannot be switched off at runtime through the property.
            Return True
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property
	
    <Browsable(false)>  _
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            ' Always false, so database logon details are not declared shareable between cached
            ' copies. The setter below ignores any attempt to change it.
            Return false
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property
	
    <Browsable(false)>  _
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            ' The timeout comes from CachedReportConstants.DEFAULT_TIMEOUT on every read.
            ' Assigning a different TimeSpan has no effect, because the setter body is empty.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As TimeSpan)
        End Set
    End Property
	
    ''' <summary>
    ''' Builds a brand-new report object on every call; no instance is reused here, and any reuse is
    ''' left to the caller's cache.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim report As rptPOSReceipt_Template_Four_PageWise = New rptPOSReceipt_Template_Four_PageWise
        ' Copies this component's Site onto the report, so the report shares whatever container
        ' hosts the component. When the component is unsited, the report's Site is simply Nothing
        ' as well.
        report.Site = Me.Site
        Return report
    End Function
	
    ''' <summary>
    ''' Ignores the request context entirely. It returns Nothing for every request, so this
    ''' component never supplies a custom cache key of its own.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function
	
End Class
	
