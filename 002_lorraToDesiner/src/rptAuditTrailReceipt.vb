'''<summary>
'''The  ReportClass object defines a report. 
'''</summary>
''' <remarks>
''' You select one report in the report library from Visual Studio 
''' each time yoe add a report to your project. Make sure this report, 
''' corresponds to the report you want to preview or print. 
''' </remarks>
Public Class rptAuditTrailReceipt
   Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

   ''' <summary>
   ''' The engine loads the layout from the embedded resource with this name, so it must match the
   ''' .rpt file name exactly. Renaming one without the other stops the report from loading. The
   ''' setter discards its value, so the name cannot be changed at run time.
   ''' </summary>
   Public Overrides Property ResourceName() As String
      Get
         Return "rptAuditTrailReceipt.rpt"
      End Get
      Set(ByVal value As String)
         ' Do nothing
      End Set
   End Property


   ''' <summary>
   ''' These attributes keep the section properties out of designer serialization and the property
   ''' grid, so generated designer code never stores them. Sections are looked up by position, not
   ''' by name. Indexes 0 to 4 must follow the section order in the .rpt layout, and inserting or
   ''' moving a section there shifts every index after it.
   ''' </summary>
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property ReportHeader() As CrystalDecisions.CrystalReports.Engine.Section
      Get
         Return Me.ReportDefinition.Sections(0)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property PageHeader() As CrystalDecisions.CrystalReports.Engine.Section
      Get
         Return Me.ReportDefinition.Sections(1)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Details() As CrystalDecisions.CrystalReports.Engine.Section
      Get
         Return Me.ReportDefinition.Sections(2)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property ReportFooter() As CrystalDecisions.CrystalReports.Engine.Section
      Get
         ' Index 3 is the report footer and index 4 the page footer. The indexes follow the
         ' layout's section order, in which the report footer comes before the page footer.
         Return Me.ReportDefinition.Sections(3)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property PageFooter() As CrystalDecisions.CrystalReports.Engine.Section
      Get
         Return Me.ReportDefinition.Sections(4)
      End Get
   End Property

   ''' <summary>
   ''' Parameters are positional too: Parameter_colN returns ParameterFields(N - 1), so
   ''' Parameter_col1 reads index 0. No lookup is done by parameter name, so reordering parameters
   ''' in the .rpt silently changes which field each property returns.
   ''' </summary>
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col1() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(0)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col2() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(1)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col3() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(2)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col4() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(3)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col5() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(4)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col6() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(5)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col7() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(6)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col8() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(7)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col9() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(8)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col10() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(9)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col11() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(10)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col12() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(11)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col13() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(12)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col14() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(13)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col15() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(14)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col16() As CrystalDecisions.Shared.IParameterField
      Get
         ' This is the highest index used here. The .rpt must define at least sixteen parameter
         ' fields for every property in this class to resolve.
         Return Me.DataDefinition.ParameterFields(15)
      End Get
   End Property
End Class


''' <summary>
''' The toolbox icon is taken from the "report.bmp" resource in the assembly that holds
''' ExportOptions.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptAuditTrailReceipt
Inherits System.ComponentModel.Component
Implements CrystalDecisions.ReportSource.ICachedReport


   ''' <summary>
   ''' Indicates if the report can be cached
   ''' </summary>
   Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
      Get
         ' Always True. The setter discards its value, so caching cannot be switched off through
         ' this property.
         Return True
      End Get
      Set(ByVal Value As Boolean)
      End Set
   End Property

   ''' <summary>
   ''' This boolean specifies if the report should encache by passing the database 
   ''' logon information.
   ''' </summary>
   ''' <remarks>
   ''' If your report contains sub reports and you are using crystal Report page level caching
   ''' To improve performance, please set this value to "False"
   ''' </remarks>
   Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
      Get
         ' Always False, and assignments are ignored, so database logon information is not shared
         ' when the report is cached.
         Return False
      End Get
      Set(ByVal Value As Boolean)
      End Set
   End Property

   ''' <summary>
   ''' Specifies the time a report can be cached -- use a timespan of 0 if a specific 
   ''' cache duration is not required
   ''' </summary>
   Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
      Get
         ' Uses the library's default timeout. The setter discards any value, so a TimeSpan of 0
         ' or any other duration set here has no effect.
         Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
      End Get
      Set(ByVal Value As TimeSpan)
      End Set
   End Property

   ''' <summary>
   ''' Each call builds a new report instance; nothing is reused between calls.
   ''' </summary>
   Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
      Dim rpt As rptAuditTrailReceipt = New rptAuditTrailReceipt()
      ' Passing on this component's Site puts the new report in the same container, so it sees the
      ' same designer services as this component.
      rpt.Site = Site
      Return rpt
   End Function

   ''' <summary>
   ''' If the IsCacheable property is True, then use this method to specify the cache key. Caching 
   ''' works like a Hashtable where an object is inserted with a user defined key.
   ''' </summary>
   ''' <param name="request">An instance of RequestContext is passed in so that you can take its values 
   ''' (such as URL parameters) into account when choosing the key.</param>
   ''' <remarks>The string returned should be unique so that further requests can be matched to the cached object</remarks>
   Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
      ' Returning Nothing supplies no custom key, so request values such as URL parameters never
      ' take part in choosing one.
      Dim key As String = Nothing
      Return key
   End Function


End Class
