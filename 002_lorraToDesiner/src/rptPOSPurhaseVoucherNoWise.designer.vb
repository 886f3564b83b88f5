Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Shared
Imports System.ComponentModel

Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptPOSPurhcaseVoucherNoWise
	Inherits ReportClass
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Overrides Property ResourceName() As String
		Get
			Return "rptPOSPurhcaseVoucherNoWise.rpt"
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property ReportHeader() As Section
		Get
			Return Me.ReportDefinition.Sections(0)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property PageHeader() As Section
		Get
			Return Me.ReportDefinition.Sections(1)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property GroupHeaderSection1() As Section
		Get
			Return Me.ReportDefinition.Sections(2)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Details() As Section
		Get
			Return Me.ReportDefinition.Sections(3)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property GroupFooterSection1() As Section
		Get
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property ReportFooter() As Section
		Get
			Return Me.ReportDefinition.Sections(5)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property ReportFooterSection1() As Section
		Get
			Return Me.ReportDefinition.Sections(6)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property PageFooter() As Section
		Get
			Return Me.ReportDefinition.Sections(7)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_col1() As IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(0)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_col2() As IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(1)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_col3() As IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(2)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_col4() As IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(3)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_col5() As IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(4)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_col6() As IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(5)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_col7() As IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(6)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_col8() As IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(7)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_col9() As IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(8)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_col10() As IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(9)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_col11() As IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(10)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_Col12() As IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(11)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_Col13() As IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(12)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_Col14() As IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(13)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_Col15() As IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(14)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_Col16() As IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(15)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_Col17() As IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(16)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_Col18() As IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(17)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_Col19() As IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(18)
		End Get
	End Property
	
	<Browsable(false),  _
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public ReadOnly Property Parameter_Col20() As IParameterField
		Get
			Return Me.DataDefinition.ParameterFields(19)
		End Get
	End Property
	
End Class

<Global.System.Drawing.ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedrptPOSPurhcaseVoucherNoWise
	Inherits Component
	Implements ICachedReport
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Overridable Overloads Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
		Get
			Return true
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	Public Overridable Overloads Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
		Get
			Return false
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	Public Overridable Overloads Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
		Get
			Return CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
		Dim rpt As rptPOSPurhcaseVoucherNoWise = New rptPOSPurhcaseVoucherNoWise
		rpt.Site = Me.Site
		Return rpt
	End Function
	
	Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
		Dim key As String = Nothing
		Return key
	End Function
End Class
