' Exposes the item-wise detail sales register layout as a typed Crystal Reports class and pairs it
' with a cache-aware factory. rptSalesRegisterItemWiseDetail loads its embedded .rpt resource and
' turns fixed positions in the report definition into named section and parameter properties,
' including one group header and footer around Details. CachedrptSalesRegisterItemWiseDetail
' implements ICachedReport, gives fixed caching settings, and builds a new report object each time
' CreateReport is called. Since the lookups are positional, the property indexes must match the
' layout's section and parameter order.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel
Imports System.Drawing

''' <summary>
''' Typed wrapper over ReportClass. Its section and parameter properties read from the definition
''' loaded from the resource named by ResourceName.
''' </summary>
Public Class rptSalesRegisterItemWiseDetail
    Inherits ReportClass
    
    ''' <summary>
    ''' Names the embedded layout the base class loads. It must match the resource name compiled
    ''' into the assembly.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "rptSalesRegisterItemWiseDetail.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Sections are taken by index, not by name, and these attributes hide the properties from the
    ''' property grid and from designer serialization. The expected order is: report header 0, page
    ''' header 1, group header 2, details 3, group footer 4, report footer 5, page footer 6.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeader() As Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageHeader() As Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    
    ''' <summary>
    ''' The group header sits between the page header and Details at index 2. Adding another group
    ''' level in the layout moves Details and every later section, so each index from here down
    ''' would need updating.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property GroupHeaderSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Details() As Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    ''' <summary>
    ''' Closes the group opened by GroupHeaderSection1 and sits right after Details at index 4. This
    ''' shifts ReportFooter to 5 and PageFooter to 6, one further than in the layout without a
    ''' group.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property GroupFooterSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportFooter() As Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageFooter() As Section
        Get
            ' The highest section index, 6, so the layout must have at least seven sections or
            ' this getter throws.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property
    
    ''' <summary>
    ''' Each Parameter_colN reads ParameterFields(N - 1), so col1 maps to index 0 and Col20 to index
    ''' 19. The mapping depends only on order in the report's parameter list, not on parameter
    ''' names.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col1() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col2() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col3() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col4() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col5() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(4)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col6() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(5)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col7() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(6)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col8() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(7)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col9() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(8)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col10() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(9)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col11() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(10)
        End Get
    End Property
    
    ''' <summary>
    ''' The name changes to a capital C from twelve onward, as written, while the N - 1 rule stays
    ''' the same. This one reads index 11.
    ''' </summary>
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
    
    ''' <summary>
    ''' The final accessor, at index 19. It needs twenty parameter fields defined in the report, or
    ''' reading it throws.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col20() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(19)
        End Get
    End Property
End Class

''' <summary>
''' ICachedReport factory for rptSalesRegisterItemWiseDetail. A caching host reads IsCacheable,
''' ShareDBLogonInfo and CacheTimeOut, calls CreateReport to build a document, and calls
''' GetCustomizedCacheKey to key it. Inheriting Component lets the factory be sited in a container.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedrptSalesRegisterItemWiseDetail
    Inherits Component
    Implements ICachedReport
    
    '<summary>
    '登录报表时,可重写IsCacheable的值.要使用该方法,可右击对着报表设计器,选择"报表专家".\n"缓冲"然后按所需设置 IsCacheable 属性.
    '</summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            ' Caching is reported as enabled with a fixed true. Assignments go to an empty setter,
            ' so only an override can change it.
            Return true
        End Get
        Set
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            ' Fixed to false, so database logon information is not shared between report
            ' instances. The setter ignores writes.
            Return false
        End Get
        Set
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            ' Returns the library's default cache timeout; setting the property has no effect.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property

    ''' <summary>
    ''' Each call creates a separate rptSalesRegisterItemWiseDetail, so callers that change
    ''' parameters or logon on one instance do not affect others.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As rptSalesRegisterItemWiseDetail = New rptSalesRegisterItemWiseDetail
        ' Copies this component's Site onto the report, so both resolve services from the same
        ' container.
        rpt.Site = Site
        Return rpt
    End Function

    '''<summary>
    '''获取已定制报表的缓冲密钥
    '''</summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        ' Always returns Nothing, without reading anything from the request context.
        Dim key As String = Nothing
        Return key
    End Function
End Class
