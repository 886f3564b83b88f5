' Wraps an embedded Crystal Reports layout that has one grouping level in a typed ReportClass,
' with a companion component through which a report cache builds it. ResourceName gives the base
' class the .rpt to load, and the remaining properties index into the loaded definition: seven
' sections at positions 0 to 6 and twenty parameter fields at positions 0 to 19. The sections run
' report header, page header, group header, details, group footer, report footer, then page
' footer, so adding or removing a section in the layout shifts every later index. The cached
' companion returns fixed cache settings and creates a new report on its own Site each time it is
' asked.
Option Strict Off
Option Explicit On

Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System

''' <summary>
''' The class keeps no fields, and every getter reads from the report document at call time.
''' </summary>
Public Class rptTaxReportSubGroupWiseDetail
	Inherits ReportClass

	''' <summary>
	''' Writes to this property are dropped, so the report always resolves the same layout resource.
	''' </summary>
	Public Overrides Property ResourceName() As String 
		Get
			' This is the name of the embedded layout the base class loads, and it must match the
			' resource name of the .rpt in the assembly.
			Return "rptTaxReportSubGroupWiseDetail.rpt"
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	''' <summary>
	''' These attributes hide the property from the designer grid and from serialized designer code.
	''' </summary>
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property ReportHeader() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(0)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property PageHeader() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(1)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' The group header takes index 2, between the page header and the details, and belongs
			' to the layout's first group level.
			Return Me.ReportDefinition.Sections(2)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Details() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Because the group header sits in front of it, Details is index 3 here, one higher
			' than in a layout with no group.
			Return Me.ReportDefinition.Sections(3)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' The group footer follows the details at index 4 and closes each group before the
			' report footer at index 5.
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property ReportFooter() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(5)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property PageFooter() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' The page footer is last at index 6, so the layout needs seven sections for all these
			' getters to resolve.
			Return Me.ReportDefinition.Sections(6)
		End Get
	End Property
	
	''' <summary>
	''' Parameters are fetched by position from the zero-based ParameterFields collection, so
	''' Parameter_colN maps to index N minus 1.
	''' </summary>
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_col1() As CrystalDecisions.Shared.IParameterField
		Get
			' Example: Parameter_col1 returns whichever parameter the layout declares first,
			' regardless of its name.
			Return Me.DataDefinition.ParameterFields(0)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_col2() As CrystalDecisions.Shared.IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(1)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_col3() As CrystalDecisions.Shared.IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(2)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_col4() As CrystalDecisions.Shared.IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(3)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_col5() As CrystalDecisions.Shared.IParameterField
		Get
			' Parameter_col5 reads index 4.
			Return Me.DataDefinition.ParameterFields(4)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_col6() As CrystalDecisions.Shared.IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(5)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_col7() As CrystalDecisions.Shared.IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(6)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_col8() As CrystalDecisions.Shared.IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(7)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_col9() As CrystalDecisions.Shared.IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(8)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_col10() As CrystalDecisions.Shared.IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(9)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_col11() As CrystalDecisions.Shared.IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(10)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_Col12() As CrystalDecisions.Shared.IParameterField
		Get
			' The names switch to a capital C from 12, with the same offset: Parameter_Col12 is
			' index 11.
			Return Me.DataDefinition.ParameterFields(11)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_Col13() As CrystalDecisions.Shared.IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(12)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_Col14() As CrystalDecisions.Shared.IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(13)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_Col15() As CrystalDecisions.Shared.IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(14)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_Col16() As CrystalDecisions.Shared.IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(15)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_Col17() As CrystalDecisions.Shared.IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(16)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_Col18() As CrystalDecisions.Shared.IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(17)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_Col19() As CrystalDecisions.Shared.IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(18)
		End Get
	End Property
	
	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_Col20() As CrystalDecisions.Shared.IParameterField
		Get
			' This is the last parameter getter, at index 19, so the layout must declare twenty
			' parameters in this order.
			Return Me.DataDefinition.ParameterFields(19)
		End Get
	End Property
End Class

''' <summary>
''' The toolbox icon for this caching companion comes from the report bitmap in the Crystal Shared
''' assembly.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedrptTaxReportSubGroupWiseDetail
	Inherits System.ComponentModel.Component
		Implements ICachedReport

	''' <summary>
	''' The constant True tells the cache that this report may be stored and reused; the setter has
	''' no effect.
	''' </summary>
	Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
		Get
			Return True
		End Get
		Set
			'Do nothing
		End Set
	End Property
 
	''' <summary>
	''' Fixed at False, so cached instances are not set up to share database logon information; set
	''' calls change nothing.
	''' </summary>
	Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
		Get
			Return False
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	''' <summary>
	''' Returns the library's default cache timeout and discards any assigned value.
	''' </summary>
	Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
		Get
			Return CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set
			'Do nothing
		End Set
	End Property

	''' <summary>
	''' Creates a new rptTaxReportSubGroupWiseDetail on every call, so two calls never get the same
	''' object from this method.
	''' </summary>
	Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
		Dim rptDoc As rptTaxReportSubGroupWiseDetail
		rptDoc = New rptTaxReportSubGroupWiseDetail
		' The new report takes this component's Site, which places it in the same container and
		' service context.
		rptDoc.Site = Me.Site
		Return rptDoc
	End Function

	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As System.String Implements ICachedReport.GetCustomizedCacheKey
		' Returns Nothing for every request without reading it, so no request-specific cache key
		' is supplied.
		Dim key As String = Nothing
		Return key
	End Function
End Class
